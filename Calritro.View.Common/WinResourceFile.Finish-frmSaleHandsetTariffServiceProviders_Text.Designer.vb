Option Strict On
Option Explicit On

Imports System

Partial Public Class WinResourceFile

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Finish() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("Finish", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_cubes() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_cubes", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_into() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_into", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_out() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_out", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_out_24x24() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_out 24x24", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_out1() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_out1", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_out3() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_out3", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_view() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_view", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property folder_view_24x24() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("folder_view 24x24", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property fonesure() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("fonesure", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property form_blue() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("form_blue", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property form_red() As System.Drawing.Bitmap
        Get
            Dim c As Object = ResourceManager.GetObject("form_red", resourceCulture)
            Return CType(c, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property FreeTextInv_CustomerNotSelected() As String
        Get
            Return ResourceManager.GetString("FreeTextInv_CustomerNotSelected", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FreeTextInv_InvalidNumeric() As String
        Get
            Return ResourceManager.GetString("FreeTextInv_InvalidNumeric", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FreeTextInv_RowCannotDelete() As String
        Get
            Return ResourceManager.GetString("FreeTextInv_RowCannotDelete", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FreeTextInv_SaveSuccess() As String
        Get
            Return ResourceManager.GetString("FreeTextInv_SaveSuccess", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FreeTextInvoice_SelectValidInvoice() As String
        Get
            Return ResourceManager.GetString("FreeTextInvoice_SelectValidInvoice", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmAddRemoveConnectionComponent_Text() As String
        Get
            Return ResourceManager.GetString("frmAddRemoveConnectionComponent_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmB2BConnecting_Text() As String
        Get
            Return ResourceManager.GetString("frmB2BConnecting_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmB2BFinancialDetailEdit_Text() As String
        Get
            Return ResourceManager.GetString("frmB2BFinancialDetailEdit_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCashBackPaymentTerm_PaymentTermValidate() As String
        Get
            Return ResourceManager.GetString("frmCashBackPaymentTerm_PaymentTermValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCashBackPaymentTerm_Text() As String
        Get
            Return ResourceManager.GetString("frmCashBackPaymentTerm_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmClockInTimeReason_Text() As String
        Get
            Return ResourceManager.GetString("frmClockInTimeReason_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmConnectionDocumentation_Text() As String
        Get
            Return ResourceManager.GetString("frmConnectionDocumentation_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmConnectionProductSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmConnectionProductSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmConnectionSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmConnectionSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmConnectionWizard_GP_Change() As String
        Get
            Return ResourceManager.GetString("frmConnectionWizard_GP_Change", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCourierSearch_text() As String
        Get
            Return ResourceManager.GetString("frmCourierSearch_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCustomer_ConfirmDocumentationDelete() As String
        Get
            Return ResourceManager.GetString("frmCustomer_ConfirmDocumentationDelete", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCustomer_DocumentationDeleteConstraint() As String
        Get
            Return ResourceManager.GetString("frmCustomer_DocumentationDeleteConstraint", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCustomer_RequiresSave() As String
        Get
            Return ResourceManager.GetString("frmCustomer_RequiresSave", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCustomerOutstandingAmountDetails_Text() As String
        Get
            Return ResourceManager.GetString("frmCustomerOutstandingAmountDetails_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCustomerSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmCustomerSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmCv2Avs_Text() As String
        Get
            Return ResourceManager.GetString("frmCv2Avs_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDeal_Text() As String
        Get
            Return ResourceManager.GetString("frmDeal_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealerConnectionDetails_Text() As String
        Get
            Return ResourceManager.GetString("frmDealerConnectionDetails_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealerConnectionRegistrationManually_Text() As String
        Get
            Return ResourceManager.GetString("frmDealerConnectionRegistrationManually_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealerConnectionReturn_Text() As String
        Get
            Return ResourceManager.GetString("frmDealerConnectionReturn_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealerReturn_Text() As String
        Get
            Return ResourceManager.GetString("frmDealerReturn_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealerReturnReceive_Text() As String
        Get
            Return ResourceManager.GetString("frmDealerReturnReceive_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDealsandMatrix_Text() As String
        Get
            Return ResourceManager.GetString("frmDealsandMatrix_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDecreasingQuantity_Text() As String
        Get
            Return ResourceManager.GetString("frmDecreasingQuantity_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvance_NoItemSelected_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvance_NoItemSelected_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvance_UndoDespatchSuccess_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvance_UndoDespatchSuccess_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvance_UndoQtyExceeded_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvance_UndoQtyExceeded_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvanceDisregard_DisregardSuccess_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvanceDisregard_DisregardSuccess_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvanceDisregard_QtyExceeded_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvanceDisregard_QtyExceeded_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvanceDisregard_UndoDisregardSuccess_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvanceDisregard_UndoDisregardSuccess_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNAdvanceDisregard_UndoQtyExceeded_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNAdvanceDisregard_UndoQtyExceeded_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_AlreadyAdded_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_AlreadyAdded_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_DespatchSuccess_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_DespatchSuccess_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_FullForItem_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_FullForItem_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_IntangibleConnectedAccess_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_IntangibleConnectedAccess_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_InventoryNotAdequate_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_InventoryNotAdequate_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_ManyItems_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_ManyItems_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_ManyItemsQuestion_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_ManyItemsQuestion_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_NoItems_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_NoItems_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_NotInDespatch_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_NotInDespatch_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_QtyExceeded_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_QtyExceeded_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchNSimple_SupplierRestriction_Msg() As String
        Get
            Return ResourceManager.GetString("frmDespatchNSimple_SupplierRestriction_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmDespatchSearch_text() As String
        Get
            Return ResourceManager.GetString("frmDespatchSearch_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmGP_Text() As String
        Get
            Return ResourceManager.GetString("frmGP_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmGRNSearch_text() As String
        Get
            Return ResourceManager.GetString("frmGRNSearch_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmHandset_Text() As String
        Get
            Return ResourceManager.GetString("frmHandset_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmIncreasingQuantity_Text() As String
        Get
            Return ResourceManager.GetString("frmIncreasingQuantity_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_AccountName() As String
        Get
            Return ResourceManager.GetString("frmInsurance_AccountName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_AddressLine1() As String
        Get
            Return ResourceManager.GetString("frmInsurance_AddressLine1", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_FirstName() As String
        Get
            Return ResourceManager.GetString("frmInsurance_FirstName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_LastName() As String
        Get
            Return ResourceManager.GetString("frmInsurance_LastName", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_Make() As String
        Get
            Return ResourceManager.GetString("frmInsurance_Make", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_Make_Length() As String
        Get
            Return ResourceManager.GetString("frmInsurance_Make_Length", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_Model() As String
        Get
            Return ResourceManager.GetString("frmInsurance_Model", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_Model_Length() As String
        Get
            Return ResourceManager.GetString("frmInsurance_Model_Length", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_PostCode() As String
        Get
            Return ResourceManager.GetString("frmInsurance_PostCode", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmInsurance_Text() As String
        Get
            Return ResourceManager.GetString("frmInsurance_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmLogin_Text() As String
        Get
            Return ResourceManager.GetString("frmLogin_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmMessageComposer_Text() As String
        Get
            Return ResourceManager.GetString("frmMessageComposer_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmMessageReader_Text() As String
        Get
            Return ResourceManager.GetString("frmMessageReader_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmMessageRecipient_Text() As String
        Get
            Return ResourceManager.GetString("frmMessageRecipient_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmMessageSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmMessageSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmNumberPorting_Text() As String
        Get
            Return ResourceManager.GetString("frmNumberPorting_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmOutstandingDeliveries_text() As String
        Get
            Return ResourceManager.GetString("frmOutstandingDeliveries_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmPayments_Text() As String
        Get
            Return ResourceManager.GetString("frmPayments_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmPickList_Printers_Not_Setup() As String
        Get
            Return ResourceManager.GetString("frmPickList_Printers_Not_Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmPOSearch_text() As String
        Get
            Return ResourceManager.GetString("frmPOSearch_text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductSearch_ConnectablityValidate() As String
        Get
            Return ResourceManager.GetString("frmProductSearch_ConnectablityValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductSearch_ProductSelectValidate() As String
        Get
            Return ResourceManager.GetString("frmProductSearch_ProductSelectValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductSearch_SearchHandset() As String
        Get
            Return ResourceManager.GetString("frmProductSearch_SearchHandset", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductSearch_SearchTariff() As String
        Get
            Return ResourceManager.GetString("frmProductSearch_SearchTariff", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmProductSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_ItemAlreadyExist() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_ItemAlreadyExist", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_ItemFindFail() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_ItemFindFail", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_ItemNotEntered() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_ItemNotEntered", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_NotSupplyBySupplier() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_NotSupplyBySupplier", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_SupplierNoProducts() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_SupplierNoProducts", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmProductTrackableSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmProductTrackableSearch_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmReplenishingFormula_Caption_Text() As String
        Get
            Return ResourceManager.GetString("frmReplenishingFormula_Caption_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmRestockItem_Text() As String
        Get
            Return ResourceManager.GetString("frmRestockItem_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_AccountManagerValidate() As String
        Get
            Return ResourceManager.GetString("frmSale_AccountManagerValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_BackOrderMsg() As String
        Get
            Return ResourceManager.GetString("frmSale_BackOrderMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_btnAddConnection_ToolTip() As String
        Get
            Return ResourceManager.GetString("frmSale_btnAddConnection_ToolTip", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_CancelConfirm() As String
        Get
            Return ResourceManager.GetString("frmSale_CancelConfirm", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_CloseConfirm() As String
        Get
            Return ResourceManager.GetString("frmSale_CloseConfirm", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_CloseConfirm_With_Layaway() As String
        Get
            Return ResourceManager.GetString("frmSale_CloseConfirm_With_Layaway", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_ConfirmConnectionDelete() As String
        Get
            Return ResourceManager.GetString("frmSale_ConfirmConnectionDelete", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_DefaultLocationValidate() As String
        Get
            Return ResourceManager.GetString("frmSale_DefaultLocationValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_FutureDateValidation() As String
        Get
            Return ResourceManager.GetString("frmSale_FutureDateValidation", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_ItemConnect_Confirm() As String
        Get
            Return ResourceManager.GetString("frmSale_ItemConnect_Confirm", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_ItemNotFound() As String
        Get
            Return ResourceManager.GetString("frmSale_ItemNotFound", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Layaway_Confirm() As String
        Get
            Return ResourceManager.GetString("frmSale_Layaway_Confirm", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Layaway_NoRecords() As String
        Get
            Return ResourceManager.GetString("frmSale_Layaway_NoRecords", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Layaway_Validate() As String
        Get
            Return ResourceManager.GetString("frmSale_Layaway_Validate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_PartialDeliveryMsg() As String
        Get
            Return ResourceManager.GetString("frmSale_PartialDeliveryMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_PaymentValidate() As String
        Get
            Return ResourceManager.GetString("frmSale_PaymentValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_PaymentValidate_Credit() As String
        Get
            Return ResourceManager.GetString("frmSale_PaymentValidate_Credit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_PaymentValidate_Debit() As String
        Get
            Return ResourceManager.GetString("frmSale_PaymentValidate_Debit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Pipeline_Text() As String
        Get
            Return ResourceManager.GetString("frmSale_Pipeline_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Printers_Not_Setup() As String
        Get
            Return ResourceManager.GetString("frmSale_Printers_Not_Setup", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_ProductSoldAtOtherWorkstation() As String
        Get
            Return ResourceManager.GetString("frmSale_ProductSoldAtOtherWorkstation", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_QtyInStockValidate() As String
        Get
            Return ResourceManager.GetString("frmSale_QtyInStockValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_SaleDateChange() As String
        Get
            Return ResourceManager.GetString("frmSale_SaleDateChange", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_SaleDateValidate() As String
        Get
            Return ResourceManager.GetString("frmSale_SaleDateValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text() As String
        Get
            Return ResourceManager.GetString("frmSale_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_B2B() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_B2B", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_CallCentre() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_CallCentre", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_Distribution() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_Distribution", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_ExternalCallCentre() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_ExternalCallCentre", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_Internet() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_Internet", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_Text_Return() As String
        Get
            Return ResourceManager.GetString("frmSale_Text_Return", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSale_TrackableSoldAtOtherWorkstation() As String
        Get
            Return ResourceManager.GetString("frmSale_TrackableSoldAtOtherWorkstation", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_CancelOrderQtymsg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_CancelOrderQtymsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_Cv2AvsCheckIncompleted_Msg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_Cv2AvsCheckIncompleted_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_DecreaseProductQtyMsg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_DecreaseProductQtyMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_NoProducts_Msg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_NoProducts_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_OverLimitMsg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_OverLimitMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleBase_UnavailableProductValidateMsg() As String
        Get
            Return ResourceManager.GetString("frmSaleBase_UnavailableProductValidateMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnections_Text_Delete() As String
        Get
            Return ResourceManager.GetString("frmSaleConnections_Text_Delete", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnections_Text_Edit() As String
        Get
            Return ResourceManager.GetString("frmSaleConnections_Text_Edit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnections_Text_RemoveItem() As String
        Get
            Return ResourceManager.GetString("frmSaleConnections_Text_RemoveItem", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnections_UpgradeRef_B2B_msg() As String
        Get
            Return ResourceManager.GetString("frmSaleConnections_UpgradeRef_B2B_msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_AgreementRefOverride() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_AgreementRefOverride", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_AltAgreementRefOverride() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_AltAgreementRefOverride", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_CombinationNotInMatrix() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_CombinationNotInMatrix", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_ConnectionDefinitionValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_ConnectionDefinitionValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_CustomerValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_CustomerValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_DocumentCountOverride() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_DocumentCountOverride", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_DocumentCountValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_DocumentCountValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Handset_NoSupplier() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Handset_NoSupplier", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_HandsetIMEIValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_HandsetIMEIValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_HandsetValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_HandsetValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_InsuranceValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_InsuranceValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Multiplicity00Validate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Multiplicity00Validate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Multiplicity01Validate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Multiplicity01Validate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Multiplicity11Validate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Multiplicity11Validate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Multiplicity1nValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Multiplicity1nValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_PhoneNoMismatch() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_PhoneNoMismatch", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_PhoneNoValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_PhoneNoValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Product_NotAValidSupplier() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Product_NotAValidSupplier", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_ServiceValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_ServiceValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_SimCardValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_SimCardValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_SupplierNotAdhereConnection() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_SupplierNotAdhereConnection", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_SupplierSelected_NotSupply() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_SupplierSelected_NotSupply", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Tariff_NoSupplier() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Tariff_NoSupplier", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Tariff_NotAValidSupplier() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Tariff_NotAValidSupplier", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_TariffOptionValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_TariffOptionValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_TariffValidate() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_TariffValidate", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Text_Edit() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Text_Edit", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Text_New() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Text_New", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Text_Prepay() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Text_Prepay", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Text_Standard() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Text_Standard", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_Text_Upgrade() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_Text_Upgrade", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleConnectionWizard_TrackableItem_NotFound() As String
        Get
            Return ResourceManager.GetString("frmSaleConnectionWizard_TrackableItem_NotFound", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleDiscount_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleDiscount_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleEmployee_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleEmployee_Text", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property frmSaleHandsetTariffServiceProviders_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleHandsetTariffServiceProviders_Text", resourceCulture)
        End Get
    End Property

End Class
