/*
 * Extends the partial wsMain SOAP client with a set of web-service operations, each offered in up
 * to three forms. A blocking call passes its arguments to Invoke and casts the first result. Async
 * overloads start the same request through InvokeAsync. A private handler turns the framework's
 * InvokeCompletedEventArgs into the operation's own completed event. For each operation, a cached
 * SendOrPostCallback field links the Async starter to its handler; it is created on the first
 * asynchronous call and reused after that. Results come back as a DataSet, an int or a
 * base64-decoded byte array, and every request includes strDealerCode.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(
        
            int intCustomizableReportTemplateID, 
        
            string strDealerCode, 
        
            object userState) {
            // The completion delegate is built only on the first asynchronous call and kept in the
            // field. Later calls find it non-null and go straight to InvokeAsync instead of
            // allocating a new SendOrPostCallback each time.
            if ((this.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted == null)) {
                // Binding to the private handler routes the framework's raw completion object
                // through it before any subscriber sees it.
                this.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted);
            }
            // InvokeAsync returns at once and the two arguments are sent in declaration order.
            // When the response or an error arrives, the callback is posted back through the
            // synchronization context captured at this point, such as a UI thread. It carries
            // userState so that callers can tell overlapping requests apart.
            this.InvokeAsync("CustomizableReportTemplateByCustomizableReportTemplateIDList", new object[] {
                        intCustomizableReportTemplateID,
                        strDealerCode}, this.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished asynchronous request of this operation. It is private and is
        /// reached only through the delegate cached in the field.
        /// </summary>
        private void OnCustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted(object arg) {
            // If nothing is subscribed, the outcome, including any Error, is dropped silently;
            // nothing is thrown here.
            if ((this.CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted != null)) {
                // The framework passes its completion data through this object parameter, so the
                // cast is needed to reach Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four values are handed on unchanged; Results is still the raw object array
                // from the response.
                this.CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted(this, new CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends iSiteID and strDealerCode as child elements of a wrapper element named after the
        /// operation, in literal document style, and blocks the calling thread until the response
        /// arrives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportSiteChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportSiteChannelList(int iSiteID, string strDealerCode) {
            // Invoke finds this operation's serialization metadata by the name string, so the
            // string must stay equal to the C# method name. The argument array must follow the
            // parameter order. A SOAP fault or transport failure surfaces here as an exception.
            object[] results = this.Invoke("CustomizableReportSiteChannelList", new object[] {
                        iSiteID,
                        strDealerCode});
            // Element 0 holds the deserialized return value. The DataSet cast passes null through,
            // so a response with no data set reaches the caller as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomizableReportSiteChannelListAsync(int iSiteID, string strDealerCode) {
            // Forwards with a null userState, so this request cannot be singled out in the
            // completed event or cancelled by state when several are in flight.
            this.CustomizableReportSiteChannelListAsync(iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomizableReportSiteChannelListAsync(int iSiteID, string strDealerCode, object userState) {
            // Caches the callback lazily, so every asynchronous CustomizableReportSiteChannelList
            // request shares one delegate instance.
            if ((this.CustomizableReportSiteChannelListOperationCompleted == null)) {
                this.CustomizableReportSiteChannelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportSiteChannelListOperationCompleted);
            }
            // The request is queued and this method returns immediately. The result arrives only
            // through CustomizableReportSiteChannelListCompleted, so a handler must be attached
            // before the request finishes or the data is lost.
            this.InvokeAsync("CustomizableReportSiteChannelList", new object[] {
                        iSiteID,
                        strDealerCode}, this.CustomizableReportSiteChannelListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the framework's completion object on the captured context once the site channel
        /// request ends, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnCustomizableReportSiteChannelListOperationCompleted(object arg) {
            // The null check avoids invoking an event with no subscribers. A failed request with
            // no listener therefore leaves no trace.
            if ((this.CustomizableReportSiteChannelListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled travel beside Results, so a subscriber should check them
                // before reading any data from the args.
                this.CustomizableReportSiteChannelListCompleted(this, new CustomizableReportSiteChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCustomizableReportSetup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveCustomizableReportSetup(System.Data.DataSet dsCustomizableReportSetup, string strDealerCode) {
            // The DataSet is serialized whole as the first argument. Through its XML
            // serialization, its schema and a diffgram of its rows go into the request, so a large
            // set means a large message.
            object[] results = this.Invoke("SaveCustomizableReportSetup", new object[] {
                        dsCustomizableReportSetup,
                        strDealerCode});
            // results[0] is unboxed to int. Unboxing does not convert between numeric types, so
            // the deserialized value must be an int exactly.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCustomizableReportSetupAsync(System.Data.DataSet dsCustomizableReportSetup, string strDealerCode) {
            // Shorthand that starts the save with no userState attached.
            this.SaveCustomizableReportSetupAsync(dsCustomizableReportSetup, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCustomizableReportSetupAsync(System.Data.DataSet dsCustomizableReportSetup, string strDealerCode, object userState) {
            // Same lazy caching of the completion delegate as the other operations; the field is
            // tied to SaveCustomizableReportSetup only.
            if ((this.SaveCustomizableReportSetupOperationCompleted == null)) {
                this.SaveCustomizableReportSetupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCustomizableReportSetupOperationCompleted);
            }
            // The DataSet reference is queued with the request, so changing it before the send
            // finishes can affect what is serialized.
            this.InvokeAsync("SaveCustomizableReportSetup", new object[] {
                        dsCustomizableReportSetup,
                        strDealerCode}, this.SaveCustomizableReportSetupOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for asynchronous setup saves; it runs on the context that started the
        /// call.
        /// </summary>
        private void OnSaveCustomizableReportSetupOperationCompleted(object arg) {
            if ((this.SaveCustomizableReportSetupCompleted != null)) {
                // Unpacks the framework args so that the saved-setup result, error flag and caller
                // state can be passed to the typed event.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaveCustomizableReportSetupCompleted with the outcome exactly as the
                // framework reported it.
                this.SaveCustomizableReportSetupCompleted(this, new SaveCustomizableReportSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCardTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetCardTypeList(string strDealerCode) {
            // Single-argument request: only strDealerCode is sent.
            object[] results = this.Invoke("GetCardTypeList", new object[] {
                        strDealerCode});
            // The returned DataSet comes straight from results[0]; a null response element yields
            // null rather than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetCardTypeListAsync(string strDealerCode) {
            // Starts the card type request without a state object.
            this.GetCardTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetCardTypeListAsync(string strDealerCode, object userState) {
            // Builds and caches the GetCardTypeList callback on first use.
            if ((this.GetCardTypeListOperationCompleted == null)) {
                this.GetCardTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetCardTypeListOperationCompleted);
            }
            // Queues the request with strDealerCode as its only argument; the outcome is delivered
            // later through GetCardTypeListCompleted.
            this.InvokeAsync("GetCardTypeList", new object[] {
                        strDealerCode}, this.GetCardTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler posted by the framework when an asynchronous card type request ends.
        /// </summary>
        private void OnGetCardTypeListOperationCompleted(object arg) {
            // Skips all work when no subscriber is attached.
            if ((this.GetCardTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands results, error, cancel flag and userState to the typed event args.
                this.GetCardTypeListCompleted(this, new GetCardTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetLatestInventoryAndTrackableItems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] GetLatestInventoryAndTrackableItems(int iSiteID, System.DateTime LastRefreshedDate, string strDealerCode) {
            // LastRefreshedDate is written as xs:dateTime. How its time zone appears depends on
            // the value's Kind: Utc, Local and Unspecified values serialize differently, so the
            // service can read different instants from the same clock time.
            object[] results = this.Invoke("GetLatestInventoryAndTrackableItems", new object[] {
                        iSiteID,
                        LastRefreshedDate,
                        strDealerCode});
            // The return attribute makes the serializer decode the response element from base64
            // text into this array; the bytes are not interpreted here.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void GetLatestInventoryAndTrackableItemsAsync(int iSiteID, System.DateTime LastRefreshedDate, string strDealerCode) {
            // Passes a null userState to the full overload.
            this.GetLatestInventoryAndTrackableItemsAsync(iSiteID, LastRefreshedDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetLatestInventoryAndTrackableItemsAsync(int iSiteID, System.DateTime LastRefreshedDate, string strDealerCode, object userState) {
            // Lazily creates the delegate used for every asynchronous inventory request.
            if ((this.GetLatestInventoryAndTrackableItemsOperationCompleted == null)) {
                this.GetLatestInventoryAndTrackableItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetLatestInventoryAndTrackableItemsOperationCompleted);
            }
            // Sends the same three values, in the same order, as the blocking version; the decoded
            // byte array arrives later in the completed event.
            this.InvokeAsync("GetLatestInventoryAndTrackableItems", new object[] {
                        iSiteID,
                        LastRefreshedDate,
                        strDealerCode}, this.GetLatestInventoryAndTrackableItemsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured context when the inventory request finishes.
        /// </summary>
        private void OnGetLatestInventoryAndTrackableItemsOperationCompleted(object arg) {
            if ((this.GetLatestInventoryAndTrackableItemsCompleted != null)) {
                // The cast exposes the framework fields; Results still holds the raw response
                // values.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the four values to GetLatestInventoryAndTrackableItemsCompleted.
                this.GetLatestInventoryAndTrackableItemsCompleted(this, new GetLatestInventoryAndTrackableItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveAndReturnByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderRetailSaveAndReturnByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytChanges, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Both byte arrays are sent as base64 text because of their parameter attributes. The
            // eleven values must stay in parameter order: swapping two adjacent bools, such as
            // bIsLayawaySale and bIsSaleReturn, still serializes without error but puts each value
            // under the other's element.
            object[] results = this.Invoke("SaleOrderRetailSaveAndReturnByte", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode});
            // The response element is base64-decoded into the returned array, which the caller
            // must interpret.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveAndReturnByteAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Forwards all eleven arguments unchanged, adding a null userState.
            this.SaleOrderRetailSaveAndReturnByteAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveAndReturnByteAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, object userState) {
            // Creates the completion delegate for this save operation only once.
            if ((this.SaleOrderRetailSaveAndReturnByteOperationCompleted == null)) {
                this.SaleOrderRetailSaveAndReturnByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderRetailSaveAndReturnByteOperationCompleted);
            }
            // Queues the same eleven-value request as the blocking call. Any exception from the
            // service comes back in the completed event's Error instead of being thrown here.
            this.InvokeAsync("SaleOrderRetailSaveAndReturnByte", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode}, this.SaleOrderRetailSaveAndReturnByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for asynchronous SaleOrderRetailSaveAndReturnByte requests.
        /// </summary>
        private void OnSaleOrderRetailSaveAndReturnByteOperationCompleted(object arg) {
            // No subscriber means the returned bytes and any error are discarded.
            if ((this.SaleOrderRetailSaveAndReturnByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the outcome on to SaleOrderRetailSaveAndReturnByteCompleted without
                // inspecting it.
                this.SaleOrderRetailSaveAndReturnByteCompleted(this, new SaleOrderRetailSaveAndReturnByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveAndReturnMinimum", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderRetailSaveAndReturnMinimum([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytChanges, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, bool bPopulateInvoiceDetails, bool bPopulateInvoicePayments) {
            // Sends thirteen values: the same eleven as SaleOrderRetailSaveAndReturnByte, in the
            // same order, followed by the two bPopulate flags after strDealerCode. Unlike that
            // call, the result is returned as a DataSet instead of base64 bytes.
            object[] results = this.Invoke("SaleOrderRetailSaveAndReturnMinimum", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode,
                        bPopulateInvoiceDetails,
                        bPopulateInvoicePayments});
            // The reply's DataSet is returned as deserialized, with no further processing here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveAndReturnMinimumAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, bool bPopulateInvoiceDetails, bool bPopulateInvoicePayments) {
            // Adds a null userState and forwards all thirteen arguments.
            this.SaleOrderRetailSaveAndReturnMinimumAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, bPopulateInvoiceDetails, bPopulateInvoicePayments, null);
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveAndReturnMinimumAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, bool bPopulateInvoiceDetails, bool bPopulateInvoicePayments, object userState) {
            // Lazily binds the Minimum variant's own callback, kept apart from the Byte variant's
            // field.
            if ((this.SaleOrderRetailSaveAndReturnMinimumOperationCompleted == null)) {
                this.SaleOrderRetailSaveAndReturnMinimumOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderRetailSaveAndReturnMinimumOperationCompleted);
            }
            // The argument order must match the blocking version's array so that both flags land
            // under the right element names.
            this.InvokeAsync("SaleOrderRetailSaveAndReturnMinimum", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode,
                        bPopulateInvoiceDetails,
                        bPopulateInvoicePayments}, this.SaleOrderRetailSaveAndReturnMinimumOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the Minimum save; it runs after the response has been deserialized.
        /// </summary>
        private void OnSaleOrderRetailSaveAndReturnMinimumOperationCompleted(object arg) {
            // Ignores the completion entirely when there is no subscriber.
            if ((this.SaleOrderRetailSaveAndReturnMinimumCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event with the raw results, error, cancel flag and caller
                // state.
                this.SaleOrderRetailSaveAndReturnMinimumCompleted(this, new SaleOrderRetailSaveAndReturnMinimumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProcessingOrderTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignProcessingOrderTypeList(string strDealerCode) {
            // Lookup request keyed only by strDealerCode.
            object[] results = this.Invoke("CampaignProcessingOrderTypeList", new object[] {
                        strDealerCode});
            // The first result is cast to DataSet and may be null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProcessingOrderTypeListAsync(string strDealerCode) {
            // Starts the lookup without a userState.
            this.CampaignProcessingOrderTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProcessingOrderTypeListAsync(string strDealerCode, object userState) {
            // Caches the delegate the first time this operation runs asynchronously.
            if ((this.CampaignProcessingOrderTypeListOperationCompleted == null)) {
                this.CampaignProcessingOrderTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProcessingOrderTypeListOperationCompleted);
            }
            // Queues the lookup; the data arrives through
            // CampaignProcessingOrderTypeListCompleted.
            this.InvokeAsync("CampaignProcessingOrderTypeList", new object[] {
                        strDealerCode}, this.CampaignProcessingOrderTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry for asynchronous order type lookups.
        /// </summary>
        private void OnCampaignProcessingOrderTypeListOperationCompleted(object arg) {
            if ((this.CampaignProcessingOrderTypeListCompleted != null)) {
                // Extracts the framework fields from the completion object.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards them to the typed event unchanged.
                this.CampaignProcessingOrderTypeListCompleted(this, new CampaignProcessingOrderTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectListEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCampaignProspectListEmail(int CampaignID, string strDealerCode) {
            // CampaignID is sent as given; this method does no range or zero check.
            object[] results = this.Invoke("ListCampaignProspectListEmail", new object[] {
                        CampaignID,
                        strDealerCode});
            // The DataSet from results[0] is returned directly to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCampaignProspectListEmailAsync(int CampaignID, string strDealerCode) {
            // Forwards with no state object, so concurrent calls cannot be told apart in the
            // completed event.
            this.ListCampaignProspectListEmailAsync(CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCampaignProspectListEmailAsync(int CampaignID, string strDealerCode, object userState) {
            // Creates the shared callback on first use.
            if ((this.ListCampaignProspectListEmailOperationCompleted == null)) {
                this.ListCampaignProspectListEmailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCampaignProspectListEmailOperationCompleted);
            }
            // Sends CampaignID and strDealerCode in declaration order and returns at once.
            this.InvokeAsync("ListCampaignProspectListEmail", new object[] {
                        CampaignID,
                        strDealerCode}, this.ListCampaignProspectListEmailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler invoked once each asynchronous request of this operation completes.
        /// </summary>
        private void OnListCampaignProspectListEmailOperationCompleted(object arg) {
            if ((this.ListCampaignProspectListEmailCompleted != null)) {
                // The cast gives access to Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ListCampaignProspectListEmailCompleted with those values.
                this.ListCampaignProspectListEmailCompleted(this, new ListCampaignProspectListEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectListAllocatedEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCampaignProspectListAllocatedEmail(int CampaignID, int LoggedInUserID, string strDealerCode) {
            // Same as ListCampaignProspectListEmail, plus LoggedInUserID placed between CampaignID
            // and strDealerCode. The array must keep that middle position to match the parameter
            // list.
            object[] results = this.Invoke("ListCampaignProspectListAllocatedEmail", new object[] {
                        CampaignID,
                        LoggedInUserID,
                        strDealerCode});
            // Casts the response to DataSet; a null element stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCampaignProspectListAllocatedEmailAsync(int CampaignID, int LoggedInUserID, string strDealerCode) {
            // Fills in a null userState.
            this.ListCampaignProspectListAllocatedEmailAsync(CampaignID, LoggedInUserID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCampaignProspectListAllocatedEmailAsync(int CampaignID, int LoggedInUserID, string strDealerCode, object userState) {
            // Binds this operation's callback once and reuses it on later calls.
            if ((this.ListCampaignProspectListAllocatedEmailOperationCompleted == null)) {
                this.ListCampaignProspectListAllocatedEmailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCampaignProspectListAllocatedEmailOperationCompleted);
            }
            // Queues the three-argument request; the result is delivered on the captured context.
            this.InvokeAsync("ListCampaignProspectListAllocatedEmail", new object[] {
                        CampaignID,
                        LoggedInUserID,
                        strDealerCode}, this.ListCampaignProspectListAllocatedEmailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the framework completion for allocated-email requests.
        /// </summary>
        private void OnListCampaignProspectListAllocatedEmailOperationCompleted(object arg) {
            // A missing subscriber causes the outcome to be dropped.
            if ((this.ListCampaignProspectListAllocatedEmailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the outcome on to ListCampaignProspectListAllocatedEmailCompleted.
                this.ListCampaignProspectListAllocatedEmailCompleted(this, new ListCampaignProspectListAllocatedEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteCustomizableReportTemplate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int DeleteCustomizableReportTemplate(int CustomizableReportTemplateID, int CustomizableReportTypeID, string strDealerCode) {
            // Both IDs travel as separate elements, so swapping CustomizableReportTemplateID and
            // CustomizableReportTypeID in this array would send each under the other's name
            // without any error.
            object[] results = this.Invoke("DeleteCustomizableReportTemplate", new object[] {
                        CustomizableReportTemplateID,
                        CustomizableReportTypeID,
                        strDealerCode});
            // The integer reply is unboxed from results[0]; this method puts no meaning on its
            // value.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void DeleteCustomizableReportTemplateAsync(int CustomizableReportTemplateID, int CustomizableReportTypeID, string strDealerCode) {
            // Convenience overload with a null userState.
            this.DeleteCustomizableReportTemplateAsync(CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DeleteCustomizableReportTemplateAsync(int CustomizableReportTemplateID, int CustomizableReportTypeID, string strDealerCode, object userState) {
            // Creates the delete callback lazily.
            if ((this.DeleteCustomizableReportTemplateOperationCompleted == null)) {
                this.DeleteCustomizableReportTemplateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeleteCustomizableReportTemplateOperationCompleted);
            }
            // Queues the delete; its integer reply and any error arrive later through the
            // completed event.
            this.InvokeAsync("DeleteCustomizableReportTemplate", new object[] {
                        CustomizableReportTemplateID,
                        CustomizableReportTypeID,
                        strDealerCode}, this.DeleteCustomizableReportTemplateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for asynchronous template deletes.
        /// </summary>
        private void OnDeleteCustomizableReportTemplateOperationCompleted(object arg) {
            if ((this.DeleteCustomizableReportTemplateCompleted != null)) {
                // The cast exposes the framework's completion fields.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DeleteCustomizableReportTemplateCompleted with the raw outcome.
                this.DeleteCustomizableReportTemplateCompleted(this, new DeleteCustomizableReportTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCreditReferencesList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCreditReferencesList(int CustomerID, string strDealerCode) {
            // Sends CustomerID and strDealerCode and waits for the reply.
            object[] results = this.Invoke("CustomerCreditReferencesList", new object[] {
                        CustomerID,
                        strDealerCode});
            // Returns the DataSet from the first result slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerCreditReferencesListAsync(int CustomerID, string strDealerCode) {
            // Starts the request without a state object.
            this.CustomerCreditReferencesListAsync(CustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerCreditReferencesListAsync(int CustomerID, string strDealerCode, object userState) {
            // Builds the delegate only if this operation has not run asynchronously before.
            if ((this.CustomerCreditReferencesListOperationCompleted == null)) {
                this.CustomerCreditReferencesListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCreditReferencesListOperationCompleted);
            }
            // Returns immediately; the data follows in CustomerCreditReferencesListCompleted.
            this.InvokeAsync("CustomerCreditReferencesList", new object[] {
                        CustomerID,
                        strDealerCode}, this.CustomerCreditReferencesListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked through the cached delegate when the request ends.
        /// </summary>
        private void OnCustomerCreditReferencesListOperationCompleted(object arg) {
            // Without subscribers, both success and failure go unreported.
            if ((this.CustomerCreditReferencesListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the results and status to the typed event args.
                this.CustomerCreditReferencesListCompleted(this, new CustomerCreditReferencesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderListForPO", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] GetSaleOrderListForPO(string sCustomerOrderReferenece, int iSaleOrderStatusID, string sInvoiceReference, string sCustomerName, bool bStartWith, string sNote, string sPostCode, string sCustomerCode, int iChannelID, int iSupplierResponseStatus, string sProductCode, System.DateTime dtFromDate, System.DateTime dtToDate, int iEmployeeID, int iSaleOrderTypeID, int iSiteID, string strDealerCode) {
            // Seventeen filter values in strict parameter order. The strings can be null or empty
            // and are sent as given. dtFromDate and dtToDate cannot be null, so a caller must
            // always supply both bounds, and each date's Kind affects how it is written.
            object[] results = this.Invoke("GetSaleOrderListForPO", new object[] {
                        sCustomerOrderReferenece,
                        iSaleOrderStatusID,
                        sInvoiceReference,
                        sCustomerName,
                        bStartWith,
                        sNote,
                        sPostCode,
                        sCustomerCode,
                        iChannelID,
                        iSupplierResponseStatus,
                        sProductCode,
                        dtFromDate,
                        dtToDate,
                        iEmployeeID,
                        iSaleOrderTypeID,
                        iSiteID,
                        strDealerCode});
            // Base64-decoded bytes from the response are returned as a single array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void GetSaleOrderListForPOAsync(string sCustomerOrderReferenece, int iSaleOrderStatusID, string sInvoiceReference, string sCustomerName, bool bStartWith, string sNote, string sPostCode, string sCustomerCode, int iChannelID, int iSupplierResponseStatus, string sProductCode, System.DateTime dtFromDate, System.DateTime dtToDate, int iEmployeeID, int iSaleOrderTypeID, int iSiteID, string strDealerCode) {
            // Forwards all seventeen filters with a null userState.
            this.GetSaleOrderListForPOAsync(sCustomerOrderReferenece, iSaleOrderStatusID, sInvoiceReference, sCustomerName, bStartWith, sNote, sPostCode, sCustomerCode, iChannelID, iSupplierResponseStatus, sProductCode, dtFromDate, dtToDate, iEmployeeID, iSaleOrderTypeID, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetSaleOrderListForPOAsync(string sCustomerOrderReferenece, int iSaleOrderStatusID, string sInvoiceReference, string sCustomerName, bool bStartWith, string sNote, string sPostCode, string sCustomerCode, int iChannelID, int iSupplierResponseStatus, string sProductCode, System.DateTime dtFromDate, System.DateTime dtToDate, int iEmployeeID, int iSaleOrderTypeID, int iSiteID, string strDealerCode, object userState) {
            // Lazily creates this search's completion delegate.
            if ((this.GetSaleOrderListForPOOperationCompleted == null)) {
                this.GetSaleOrderListForPOOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSaleOrderListForPOOperationCompleted);
            }
            // Queues the same seventeen values as the blocking call, then returns without waiting.
            this.InvokeAsync("GetSaleOrderListForPO", new object[] {
                        sCustomerOrderReferenece,
                        iSaleOrderStatusID,
                        sInvoiceReference,
                        sCustomerName,
                        bStartWith,
                        sNote,
                        sPostCode,
                        sCustomerCode,
                        iChannelID,
                        iSupplierResponseStatus,
                        sProductCode,
                        dtFromDate,
                        dtToDate,
                        iEmployeeID,
                        iSaleOrderTypeID,
                        iSiteID,
                        strDealerCode}, this.GetSaleOrderListForPOOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when an asynchronous purchase order search finishes.
        /// </summary>
        private void OnGetSaleOrderListForPOOperationCompleted(object arg) {
            // The handler does nothing unless GetSaleOrderListForPOCompleted has subscribers.
            if ((this.GetSaleOrderListForPOCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the raw results, error, cancel flag and userState.
                this.GetSaleOrderListForPOCompleted(this, new GetSaleOrderListForPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairOrderSelectForToken", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RepairOrderSelectForToken(int RepairOrderID, string strDealerCode) {
            // Sends RepairOrderID and strDealerCode; the ID is not validated before sending.
            object[] results = this.Invoke("RepairOrderSelectForToken", new object[] {
                        RepairOrderID,
                        strDealerCode});
            // The first result is returned as a DataSet, and a null response element gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairOrderSelectForTokenAsync(int RepairOrderID, string strDealerCode) {
            // Adds a null userState and starts the request without blocking; the outcome comes
            // back only through the completed event.
            this.RepairOrderSelectForTokenAsync(RepairOrderID, strDealerCode, null);
        }
    }
}
