Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Public Class MyResources
        
        Public Shared ReadOnly Property file_validation_complete_with_errors() As String
            Get
                Return ResourceManager.GetString("file_validation_complete_with_errors", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property file_validation_successfully_done() As String
            Get
                Return ResourceManager.GetString("file_validation_successfully_done", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filetype() As String
            Get
                Return ResourceManager.GetString("filetype", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter() As String
            Get
                Return ResourceManager.GetString("filter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_by_commission_statement() As String
            Get
                Return ResourceManager.GetString("filter_by_commission_statement", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_connections() As String
            Get
                Return ResourceManager.GetString("filter_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_disputes() As String
            Get
                Return ResourceManager.GetString("filter_disputes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_options() As String
            Get
                Return ResourceManager.GetString("filter_options", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_products() As String
            Get
                Return ResourceManager.GetString("filter_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property filter_within_the_prospect_list__allocate() As String
            Get
                Return ResourceManager.GetString("filter_within_the_prospect_list__allocate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise() As String
            Get
                Return ResourceManager.GetString("finalise", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise_despatch() As String
            Get
                Return ResourceManager.GetString("finalise_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise_order() As String
            Get
                Return ResourceManager.GetString("finalise_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise_receive() As String
            Get
                Return ResourceManager.GetString("finalise_receive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise_return() As String
            Get
                Return ResourceManager.GetString("finalise_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalise_supplier_return() As String
            Get
                Return ResourceManager.GetString("finalise_supplier_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finalised() As String
            Get
                Return ResourceManager.GetString("finalised", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property financial_details_from() As String
            Get
                Return ResourceManager.GetString("financial_details_from", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property find() As String
            Get
                Return ResourceManager.GetString("find", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property find_options() As String
            Get
                Return ResourceManager.GetString("find_options", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property find_what() As String
            Get
                Return ResourceManager.GetString("find_what", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finish() As String
            Get
                Return ResourceManager.GetString("finish", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finish__send() As String
            Get
                Return ResourceManager.GetString("finish__send", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finish_campaign() As String
            Get
                Return ResourceManager.GetString("finish_campaign", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property finished() As String
            Get
                Return ResourceManager.GetString("finished", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property firewall_ip_address() As String
            Get
                Return ResourceManager.GetString("firewall_ip_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property first_name() As String
            Get
                Return ResourceManager.GetString("first_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property foc_amount() As String
            Get
                Return ResourceManager.GetString("foc_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_sell() As String
            Get
                Return ResourceManager.GetString("for_sell", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_the_selected_tariff() As String
            Get
                Return ResourceManager.GetString("for_the_selected_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_this_connection_cannot_contain_any_items() As String
            Get
                Return ResourceManager.GetString("for_this_connection_cannot_contain_any_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_this_connection_is_mandatory_and_it_can() As String
            Get
                Return ResourceManager.GetString("for_this_connection_is_mandatory_and_it_can", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_this_connection_is_mandatory_and_it_can_only() As String
            Get
                Return ResourceManager.GetString("for_this_connection_is_mandatory_and_it_can_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_this_connection_is_optional_and_it_can_only() As String
            Get
                Return ResourceManager.GetString("for_this_connection_is_optional_and_it_can_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_use_on_accounts_export() As String
            Get
                Return ResourceManager.GetString("for_use_on_accounts_export", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property for_use_on_web_site() As String
            Get
                Return ResourceManager.GetString("for_use_on_web_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property forcast() As String
            Get
                Return ResourceManager.GetString("forcast", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property form() As String
            Get
                Return ResourceManager.GetString("form", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property format() As String
            Get
                Return ResourceManager.GetString("format", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property formula_name() As String
            Get
                Return ResourceManager.GetString("formula_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property forward() As String
            Get
                Return ResourceManager.GetString("forward", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property forward_information_to_rd_parties() As String
            Get
                Return ResourceManager.GetString("forward_information_to_rd_parties", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property forward_information_to_rd_parties_allowed() As String
            Get
                Return ResourceManager.GetString("forward_information_to_rd_parties_allowed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fps() As String
            Get
                Return ResourceManager.GetString("fps", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property free_deals_only() As String
            Get
                Return ResourceManager.GetString("free_deals_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property free_text() As String
            Get
                Return ResourceManager.GetString("free_text", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property free_text_commission_only() As String
            Get
                Return ResourceManager.GetString("free_text_commission_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property free_text_search() As String
            Get
                Return ResourceManager.GetString("free_text_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property friday() As String
            Get
                Return ResourceManager.GetString("friday", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmaccounthistory() As String
            Get
                Return ResourceManager.GetString("frmaccounthistory", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmadddealtrackableitem() As String
            Get
                Return ResourceManager.GetString("frmadddealtrackableitem", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmaddresslist() As String
            Get
                Return ResourceManager.GetString("frmaddresslist", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmaddressnew() As String
            Get
                Return ResourceManager.GetString("frmaddressnew", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmafteridletimelogin() As String
            Get
                Return ResourceManager.GetString("frmafteridletimelogin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmbbconnecting() As String
            Get
                Return ResourceManager.GetString("frmbbconnecting", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmbbconnectionwizard() As String
            Get
                Return ResourceManager.GetString("frmbbconnectionwizard", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcampaigngroup() As String
            Get
                Return ResourceManager.GetString("frmcampaigngroup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcashbackclaimbysaleorder() As String
            Get
                Return ResourceManager.GetString("frmcashbackclaimbysaleorder", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcashbackclaimbysaleordervouchersearch() As String
            Get
                Return ResourceManager.GetString("frmcashbackclaimbysaleordervouchersearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcashbackhistorynote() As String
            Get
                Return ResourceManager.GetString("frmcashbackhistorynote", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcashbackstophistorylist() As String
            Get
                Return ResourceManager.GetString("frmcashbackstophistorylist", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmchangepassword() As String
            Get
                Return ResourceManager.GetString("frmchangepassword", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmchangeuserpassword() As String
            Get
                Return ResourceManager.GetString("frmchangeuserpassword", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcommissionclaimreport() As String
            Get
                Return ResourceManager.GetString("frmcommissionclaimreport", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcommissiondisputeenquiry() As String
            Get
                Return ResourceManager.GetString("frmcommissiondisputeenquiry", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcommissionpayment() As String
            Get
                Return ResourceManager.GetString("frmcommissionpayment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcommissionpaymentregister() As String
            Get
                Return ResourceManager.GetString("frmcommissionpaymentregister", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcommissionstatementsearch() As String
            Get
                Return ResourceManager.GetString("frmcommissionstatementsearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmconnectiondatechange() As String
            Get
                Return ResourceManager.GetString("frmconnectiondatechange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmconnectiondisconnection() As String
            Get
                Return ResourceManager.GetString("frmconnectiondisconnection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmconnectiondocumentation() As String
            Get
                Return ResourceManager.GetString("frmconnectiondocumentation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmconnectionsearch() As String
            Get
                Return ResourceManager.GetString("frmconnectionsearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmconnectionwizard() As String
            Get
                Return ResourceManager.GetString("frmconnectionwizard", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcontactnew() As String
            Get
                Return ResourceManager.GetString("frmcontactnew", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcurrencyexchangeratehistory() As String
            Get
                Return ResourceManager.GetString("frmcurrencyexchangeratehistory", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcurrencyexchangerates() As String
            Get
                Return ResourceManager.GetString("frmcurrencyexchangerates", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmcvavscheck() As String
            Get
                Return ResourceManager.GetString("frmcvavscheck", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdataview() As String
            Get
                Return ResourceManager.GetString("frmdataview", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdealerconnectiondetails() As String
            Get
                Return ResourceManager.GetString("frmdealerconnectiondetails", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdealerreturnreceivenew() As String
            Get
                Return ResourceManager.GetString("frmdealerreturnreceivenew", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdealsandmatrix() As String
            Get
                Return ResourceManager.GetString("frmdealsandmatrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdespatchsearch() As String
            Get
                Return ResourceManager.GetString("frmdespatchsearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmdespatchselect() As String
            Get
                Return ResourceManager.GetString("frmdespatchselect", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmfulfilmentorderdetails() As String
            Get
                Return ResourceManager.GetString("frmfulfilmentorderdetails", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmgrn() As String
            Get
                Return ResourceManager.GetString("frmgrn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmgrnnumberseries() As String
            Get
                Return ResourceManager.GetString("frmgrnnumberseries", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmimageviewer() As String
            Get
                Return ResourceManager.GetString("frmimageviewer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frminternaltransfer() As String
            Get
                Return ResourceManager.GetString("frminternaltransfer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmloadingprogress() As String
            Get
                Return ResourceManager.GetString("frmloadingprogress", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmmaintest() As String
            Get
                Return ResourceManager.GetString("frmmaintest", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmmarketingdatareview() As String
            Get
                Return ResourceManager.GetString("frmmarketingdatareview", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmpriceprotectionreport() As String
            Get
                Return ResourceManager.GetString("frmpriceprotectionreport", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproductbarcode() As String
            Get
                Return ResourceManager.GetString("frmproductbarcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproductsearch() As String
            Get
                Return ResourceManager.GetString("frmproductsearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproductsearchnew() As String
            Get
                Return ResourceManager.GetString("frmproductsearchnew", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproductsetup() As String
            Get
                Return ResourceManager.GetString("frmproductsetup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproofcategory() As String
            Get
                Return ResourceManager.GetString("frmproofcategory", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmproofreviewpending() As String
            Get
                Return ResourceManager.GetString("frmproofreviewpending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmreceive() As String
            Get
                Return ResourceManager.GetString("frmreceive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmreceiveinternal() As String
            Get
                Return ResourceManager.GetString("frmreceiveinternal", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmreportviewer() As String
            Get
                Return ResourceManager.GetString("frmreportviewer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalebase() As String
            Get
                Return ResourceManager.GetString("frmsalebase", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsaledistribution() As String
            Get
                Return ResourceManager.GetString("frmsaledistribution", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsaleexternalcallcentre() As String
            Get
                Return ResourceManager.GetString("frmsaleexternalcallcentre", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalenote() As String
            Get
                Return ResourceManager.GetString("frmsalenote", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalepipeline() As String
            Get
                Return ResourceManager.GetString("frmsalepipeline", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalepipeline1() As String
            Get
                Return ResourceManager.GetString("frmsalepipeline1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalereturn() As String
            Get
                Return ResourceManager.GetString("frmsalereturn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalereturnadvanceoptions() As String
            Get
                Return ResourceManager.GetString("frmsalereturnadvanceoptions", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalereturnoptions() As String
            Get
                Return ResourceManager.GetString("frmsalereturnoptions", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalesearch() As String
            Get
                Return ResourceManager.GetString("frmsalesearch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalesearchforchannels() As String
            Get
                Return ResourceManager.GetString("frmsalesearchforchannels", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsalesource() As String
            Get
                Return ResourceManager.GetString("frmsalesource", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsample() As String
            Get
                Return ResourceManager.GetString("frmsample", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmselectconnection() As String
            Get
                Return ResourceManager.GetString("frmselectconnection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmselectingdispacheditems() As String
            Get
                Return ResourceManager.GetString("frmselectingdispacheditems", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmstockforcast() As String
            Get
                Return ResourceManager.GetString("frmstockforcast", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsuppliersearchnew() As String
            Get
                Return ResourceManager.GetString("frmsuppliersearchnew", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmsuppliersetup() As String
            Get
                Return ResourceManager.GetString("frmsuppliersetup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmtargetadvancesettings() As String
            Get
                Return ResourceManager.GetString("frmtargetadvancesettings", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmtargetbreakdown() As String
            Get
                Return ResourceManager.GetString("frmtargetbreakdown", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmtariffchange() As String
            Get
                Return ResourceManager.GetString("frmtariffchange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmtest() As String
            Get
                Return ResourceManager.GetString("frmtest", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmuwarrantyretrunreport() As String
            Get
                Return ResourceManager.GetString("frmuwarrantyretrunreport", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmviewnote() As String
            Get
                Return ResourceManager.GetString("frmviewnote", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property frmvolumebonusgroup() As String
            Get
                Return ResourceManager.GetString("frmvolumebonusgroup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property from() As String
            Get
                Return ResourceManager.GetString("from", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property from_date() As String
            Get
                Return ResourceManager.GetString("from_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property from_despatch() As String
            Get
                Return ResourceManager.GetString("from_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property from_location() As String
            Get
                Return ResourceManager.GetString("from_location", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property from_po() As String
            Get
                Return ResourceManager.GetString("from_po", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilled_sales() As String
            Get
                Return ResourceManager.GetString("fulfilled_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment() As String
            Get
                Return ResourceManager.GetString("fulfilment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_despatch_import() As String
            Get
                Return ResourceManager.GetString("fulfilment_despatch_import", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_despatch_order_import() As String
            Get
                Return ResourceManager.GetString("fulfilment_despatch_order_import", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_despatch_pending() As String
            Get
                Return ResourceManager.GetString("fulfilment_despatch_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_invoice() As String
            Get
                Return ResourceManager.GetString("fulfilment_invoice", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_invoice_pending() As String
            Get
                Return ResourceManager.GetString("fulfilment_invoice_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_order_ref() As String
            Get
                Return ResourceManager.GetString("fulfilment_order_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_order_search() As String
            Get
                Return ResourceManager.GetString("fulfilment_order_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_sale_rule() As String
            Get
                Return ResourceManager.GetString("fulfilment_sale_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_sales() As String
            Get
                Return ResourceManager.GetString("fulfilment_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_site() As String
            Get
                Return ResourceManager.GetString("fulfilment_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_status() As String
            Get
                Return ResourceManager.GetString("fulfilment_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fulfilment_supplier_order_status() As String
            Get
                Return ResourceManager.GetString("fulfilment_supplier_order_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property full_stock_take() As String
            Get
                Return ResourceManager.GetString("full_stock_take", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fully_despatched() As String
            Get
                Return ResourceManager.GetString("fully_despatched", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fully_paid() As String
            Get
                Return ResourceManager.GetString("fully_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fully_received() As String
            Get
                Return ResourceManager.GetString("fully_received", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fw() As String
            Get
                Return ResourceManager.GetString("fw", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gbp() As String
            Get
                Return ResourceManager.GetString("gbp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gbp_to() As String
            Get
                Return ResourceManager.GetString("gbp_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property general() As String
            Get
                Return ResourceManager.GetString("general", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate() As String
            Get
                Return ResourceManager.GetString("generate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_and_run_now() As String
            Get
                Return ResourceManager.GetString("generate_and_run_now", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_discrepancies() As String
            Get
                Return ResourceManager.GetString("generate_discrepancies", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_pos() As String
            Get
                Return ResourceManager.GetString("generate_pos", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_pos__send() As String
            Get
                Return ResourceManager.GetString("generate_pos__send", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_pos__send1() As String
            Get
                Return ResourceManager.GetString("generate_pos__send1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generate_purchase_order() As String
            Get
                Return ResourceManager.GetString("generate_purchase_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generic_site_code() As String
            Get
                Return ResourceManager.GetString("generic_site_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property generic_supplier_code() As String
            Get
                Return ResourceManager.GetString("generic_supplier_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property get_next() As String
            Get
                Return ResourceManager.GetString("get_next", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gift_vouchers() As String
            Get
                Return ResourceManager.GetString("gift_vouchers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property global_id() As String
            Get
                Return ResourceManager.GetString("global_id", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property global_purchase_order() As String
            Get
                Return ResourceManager.GetString("global_purchase_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property go_reference() As String
            Get
                Return ResourceManager.GetString("go_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gold() As String
            Get
                Return ResourceManager.GetString("gold", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property goods_receive() As String
            Get
                Return ResourceManager.GetString("goods_receive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property goods_receive_note() As String
            Get
                Return ResourceManager.GetString("goods_receive_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gp() As String
            Get
                Return ResourceManager.GetString("gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gp_by_tariff_category() As String
            Get
                Return ResourceManager.GetString("gp_by_tariff_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gp_by_tariff_category_report() As String
            Get
                Return ResourceManager.GetString("gp_by_tariff_category_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gra_issued() As String
            Get
                Return ResourceManager.GetString("gra_issued", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gra_issued_date() As String
            Get
                Return ResourceManager.GetString("gra_issued_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gra_no() As String
            Get
                Return ResourceManager.GetString("gra_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_note() As String
            Get
                Return ResourceManager.GetString("grn_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_price() As String
            Get
                Return ResourceManager.GetString("grn_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_print() As String
            Get
                Return ResourceManager.GetString("grn_print", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_receive() As String
            Get
                Return ResourceManager.GetString("grn_receive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_ref() As String
            Get
                Return ResourceManager.GetString("grn_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_reference() As String
            Get
                Return ResourceManager.GetString("grn_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_return() As String
            Get
                Return ResourceManager.GetString("grn_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_search() As String
            Get
                Return ResourceManager.GetString("grn_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_source_search() As String
            Get
                Return ResourceManager.GetString("grn_source_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grn_status() As String
            Get
                Return ResourceManager.GetString("grn_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property grndrhodi() As String
            Get
                Return ResourceManager.GetString("grndrhodi", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gross_commission_is_self_billed() As String
            Get
                Return ResourceManager.GetString("gross_commission_is_self_billed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gross_profit() As String
            Get
                Return ResourceManager.GetString("gross_profit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property gross_value() As String
            Get
                Return ResourceManager.GetString("gross_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property group() As String
            Get
                Return ResourceManager.GetString("group", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property group_by() As String
            Get
                Return ResourceManager.GetString("group_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property group_name() As String
            Get
                Return ResourceManager.GetString("group_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property group_search() As String
            Get
                Return ResourceManager.GetString("group_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property groupbox() As String
            Get
                Return ResourceManager.GetString("groupbox", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property groupid() As String
            Get
                Return ResourceManager.GetString("groupid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property groups() As String
            Get
                Return ResourceManager.GetString("groups", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset() As String
            Get
                Return ResourceManager.GetString("handset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset__tariff_matrix() As String
            Get
                Return ResourceManager.GetString("handset__tariff_matrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset__tariff_staff_commission_history() As String
            Get
                Return ResourceManager.GetString("handset__tariff_staff_commission_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset__tariff_staff_commission_setup() As String
            Get
                Return ResourceManager.GetString("handset__tariff_staff_commission_setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_allowed() As String
            Get
                Return ResourceManager.GetString("handset_allowed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_and_tariff_matrix() As String
            Get
                Return ResourceManager.GetString("handset_and_tariff_matrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_category() As String
            Get
                Return ResourceManager.GetString("handset_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_department() As String
            Get
                Return ResourceManager.GetString("handset_department", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_despatched() As String
            Get
                Return ResourceManager.GetString("handset_despatched", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_foc() As String
            Get
                Return ResourceManager.GetString("handset_foc", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_name() As String
            Get
                Return ResourceManager.GetString("handset_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_price_protection() As String
            Get
                Return ResourceManager.GetString("handset_price_protection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_product() As String
            Get
                Return ResourceManager.GetString("handset_product", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_purchase_date() As String
            Get
                Return ResourceManager.GetString("handset_purchase_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_search() As String
            Get
                Return ResourceManager.GetString("handset_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handset_wizard() As String
            Get
                Return ResourceManager.GetString("handset_wizard", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handsetdealerid() As String
            Get
                Return ResourceManager.GetString("handsetdealerid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handsets_available_for_tariff() As String
            Get
                Return ResourceManager.GetString("handsets_available_for_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property handsettariff_staff_commission_setup() As String
            Get
                Return ResourceManager.GetString("handsettariff_staff_commission_setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property head_office_return() As String
            Get
                Return ResourceManager.GetString("head_office_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property head_office_return_detail() As String
            Get
                Return ResourceManager.GetString("head_office_return_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property head_office_return_search() As String
            Get
                Return ResourceManager.GetString("head_office_return_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property header_font_colour() As String
            Get
                Return ResourceManager.GetString("header_font_colour", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property heading() As String
            Get
                Return ResourceManager.GetString("heading", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property heading_descreption() As String
            Get
                Return ResourceManager.GetString("heading_descreption", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property help() As String
            Get
                Return ResourceManager.GetString("help", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide() As String
            Get
                Return ResourceManager.GetString("hide", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide_advance() As String
            Get
                Return ResourceManager.GetString("hide_advance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide_advanced() As String
            Get
                Return ResourceManager.GetString("hide_advanced", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide_delivery_address() As String
            Get
                Return ResourceManager.GetString("hide_delivery_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide_invoice_details() As String
            Get
                Return ResourceManager.GetString("hide_invoice_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hide_unavailable_handsets() As String
            Get
                Return ResourceManager.GetString("hide_unavailable_handsets", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_period_in_weeks() As String
            Get
                Return ResourceManager.GetString("historic_sales_period_in_weeks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight1() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight2() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight3() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight3", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight4() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight4", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property historic_sales_week__weight5() As String
            Get
                Return ResourceManager.GetString("historic_sales_week__weight5", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property history() As String
            Get
                Return ResourceManager.GetString("history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property history_for() As String
            Get
                Return ResourceManager.GetString("history_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property holders_name() As String
            Get
                Return ResourceManager.GetString("holders_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property home() As String
            Get
                Return ResourceManager.GetString("home", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property home_phone() As String
            Get
                Return ResourceManager.GetString("home_phone", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property hours() As String
            Get
                Return ResourceManager.GetString("hours", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property html() As String
            Get
                Return ResourceManager.GetString("html", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property id() As String
            Get
                Return ResourceManager.GetString("id", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property identifier() As String
            Get
                Return ResourceManager.GetString("identifier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property identity_check() As String
            Get
                Return ResourceManager.GetString("identity_check", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property identity_check_pending() As String
            Get
                Return ResourceManager.GetString("identity_check_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property identity_check_rejected() As String
            Get
                Return ResourceManager.GetString("identity_check_rejected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property if_any_card_counterfoil_is_not_listed_above_please_register() As String
            Get
                Return ResourceManager.GetString("if_any_card_counterfoil_is_not_listed_above_please_register", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
