/*
 * Calls remote operations of the wsMain SOAP service: trackable number checks for goods-received
 * file imports, trackable numbers for sale orders, upfront subsidy claim reports, site number
 * series updates, next reference lookup, and despatch lists and searches. Most operations come as
 * a set of three parts: a blocking method, a pair of Async overloads, and a private completion
 * handler. The blocking method packs its arguments into an object array in parameter order and
 * calls Invoke, then casts the returned values. The Async overloads create a shared
 * SendOrPostCallback field on first use and call InvokeAsync, and the handler turns the raw
 * InvokeCompletedEventArgs into a typed args object and raises the matching completed event.
 * Datasets cross the wire either as DataSet or as base64-encoded byte arrays.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.Xml.Schema;
    using System.ComponentModel;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Receives the raw completion state posted by InvokeAsync for the IsTrackableNumberExist
        /// call and forwards it to subscribers. If no handler is attached to
        /// IsTrackableNumberExistCompletedEvent, the result is dropped, including any error the
        /// call produced, because the outcome reaches callers only through this event.
        /// </summary>
        private void OnIsTrackableNumberExistOperationCompleted(object arg) {
            if ((this.IsTrackableNumberExistCompletedEvent != null)) {
                // The callback signature is SendOrPostCallback, so the state arrives typed as
                // object. InvokeAsync always passes an InvokeCompletedEventArgs here, which makes
                // the direct cast hold.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies all four parts of the outcome into the typed args: the Results array, the
                // Error (set when the call threw or the server returned a fault), the Cancelled
                // flag, and the caller's UserState. Subscribers should check Error and Cancelled
                // before they read any result.
                this.IsTrackableNumberExistCompletedEvent?.Invoke(this, new IsTrackableNumberExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileI" +
            "mport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableNumberValidationForGRNFileImport(System.Data.DataSet dstrackableDetails, string strDealerCode) {
            // Sends a blocking SOAP request and waits for the reply on the calling thread. The
            // string must match the operation name this method is registered under. The array
            // order must follow the parameter list, because the arguments are matched to the
            // message parts by position. A SOAP fault or a transport failure surfaces here as an
            // exception, not as a null result.
            object[] results = this.Invoke("TrackableNumberValidationForGRNFileImport", new object[] {
                        dstrackableDetails,
                        strDealerCode});
            // results[0] holds the deserialized return value. A server that answers with an empty
            // element gives null here, so callers should not assume a filled DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImportAsync(System.Data.DataSet dstrackableDetails, string strDealerCode) {
            // Convenience overload that passes null as the user state. The completion event then
            // cannot tell this call apart from other pending calls by state.
            this.TrackableNumberValidationForGRNFileImportAsync(dstrackableDetails, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImportAsync(System.Data.DataSet dstrackableDetails, string strDealerCode, object userState) {
            // The delegate is created only on the first async call and kept in a field. Later
            // calls reuse the same instance instead of allocating a new one each time.
            if ((this.TrackableNumberValidationForGRNFileImportOperationCompleted == null)) {
                // Binds the callback to the private handler below. That handler runs when the
                // request ends, on the SynchronizationContext captured when the call started, for
                // example the UI thread in a forms client.
                this.TrackableNumberValidationForGRNFileImportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberValidationForGRNFileImportOperationCompleted);
            }
            // Starts the request without blocking and returns at once. The outcome, whether a
            // result, an exception or a cancellation, arrives only through the callback. The
            // userState goes back unchanged in the completed args, and the same value can be
            // passed to CancelAsync to abort this pending call.
            this.InvokeAsync("TrackableNumberValidationForGRNFileImport", new object[] {
                        dstrackableDetails,
                        strDealerCode}, this.TrackableNumberValidationForGRNFileImportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the DataSet form of the GRN file import validation. It is reached only
        /// through the callback set up in the Async overload above.
        /// </summary>
        private void OnTrackableNumberValidationForGRNFileImportOperationCompleted(object arg) {
            if ((this.TrackableNumberValidationForGRNFileImportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw outcome in the typed args, so subscribers can read the returned
                // DataSet without indexing the object array themselves.
                this.TrackableNumberValidationForGRNFileImportCompletedEvent?.Invoke(this, new TrackableNumberValidationForGRNFileImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileI" +
            "mport01", RequestElementName="TrackableNumberValidationForGRNFileImport01", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableNumberValidationForGRNFileImport01Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableNumberValidationForGRNFileImport1")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableNumberValidationForGRNFileImport01Result", DataType="base64Binary")]
        public byte[] TrackableNumberValidationForGRNFileImport([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] Byds, string strDealerCode) {
            // This byte-array overload shares its C# name with the DataSet version, so it is
            // registered under the distinct message name ending in 1. That name is passed here,
            // while the wire elements use the 01 request and response names given in the
            // attributes. If the two strings drift apart, the client cannot find the metadata for
            // this overload.
            object[] results = this.Invoke("TrackableNumberValidationForGRNFileImport1", new object[] {
                        Byds,
                        strDealerCode});
            // The reply element is declared base64Binary, so the serializer decodes its text back
            // into raw bytes before they reach this cast. The content of those bytes is opaque
            // here; turning it back into a dataset is up to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImport1Async(byte[] Byds, string strDealerCode) {
            // Passes a null user state to the full overload. Any completion handler then sees null
            // in UserState.
            this.TrackableNumberValidationForGRNFileImport1Async(Byds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImport1Async(byte[] Byds, string strDealerCode, object userState) {
            // Same lazy, single creation of the callback as the other operations. This field is
            // separate, so completions of the DataSet and byte-array imports never share a
            // handler.
            if ((this.TrackableNumberValidationForGRNFileImport1OperationCompleted == null)) {
                this.TrackableNumberValidationForGRNFileImport1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberValidationForGRNFileImport1OperationCompleted);
            }
            // Uses the message name with the trailing 1, matching the blocking call. Sending the
            // unsuffixed name would route the bytes to the DataSet overload's metadata.
            this.InvokeAsync("TrackableNumberValidationForGRNFileImport1", new object[] {
                        Byds,
                        strDealerCode}, this.TrackableNumberValidationForGRNFileImport1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the byte-array import result to
        /// TrackableNumberValidationForGRNFileImport1CompletedEvent when anyone has subscribed.
        /// </summary>
        private void OnTrackableNumberValidationForGRNFileImport1OperationCompleted(object arg) {
            if ((this.TrackableNumberValidationForGRNFileImport1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results still holds the raw decoded byte array at index 0. The typed args exist
                // so subscribers do not have to cast it themselves.
                this.TrackableNumberValidationForGRNFileImport1CompletedEvent?.Invoke(this, new TrackableNumberValidationForGRNFileImport1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileI" +
            "mportWithSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] TrackableNumberValidationForGRNFileImportWithSave([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] Byds, int EmployeeID, int LogedInSiteID, int workSatationID, int TaxRate, int TaxGroupID, string TaxCode, bool SecondGenTrackableAllow, bool OverReceive, int PurchesOrderID, ref string strErrorString, string strDealerCode) {
            // Sends twelve values in the exact order of the signature, including strErrorString.
            // Because that parameter is ref, the service receives the caller's current value and
            // can send back a replacement. The integers and flags go over the wire as given and
            // are not checked here.
            object[] results = this.Invoke("TrackableNumberValidationForGRNFileImportWithSave", new object[] {
                        Byds,
                        EmployeeID,
                        LogedInSiteID,
                        workSatationID,
                        TaxRate,
                        TaxGroupID,
                        TaxCode,
                        SecondGenTrackableAllow,
                        OverReceive,
                        PurchesOrderID,
                        strErrorString,
                        strDealerCode});
            // Values for ref parameters follow the return value in the results array, so
            // results[1] is the string the service returned. It overwrites the caller's variable
            // even when the server sent null, replacing whatever was passed in.
            strErrorString = ((string)(results[1]));
            // The return value is a base64-decoded byte array, read after the ref value has been
            // written back. The caller therefore sees both outputs once this method returns
            // normally. If the call threw, neither is assigned.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImportWithSaveAsync(byte[] Byds, int EmployeeID, int LogedInSiteID, int workSatationID, int TaxRate, int TaxGroupID, string TaxCode, bool SecondGenTrackableAllow, bool OverReceive, int PurchesOrderID, string strErrorString, string strDealerCode) {
            // The async forms take strErrorString by value. The string the service returns can
            // only be reached through the Results of the completion args, not through the caller's
            // variable.
            this.TrackableNumberValidationForGRNFileImportWithSaveAsync(Byds, EmployeeID, LogedInSiteID, workSatationID, TaxRate, TaxGroupID, TaxCode, SecondGenTrackableAllow, OverReceive, PurchesOrderID, strErrorString, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNFileImportWithSaveAsync(byte[] Byds, int EmployeeID, int LogedInSiteID, int workSatationID, int TaxRate, int TaxGroupID, string TaxCode, bool SecondGenTrackableAllow, bool OverReceive, int PurchesOrderID, string strErrorString, string strDealerCode, object userState) {
            // Creates the callback for the save variant once and keeps it for later calls. It is
            // kept apart from the two plain import variants above.
            if ((this.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted == null)) {
                this.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberValidationForGRNFileImportWithSaveOperationCompleted);
            }
            // The argument array has the same order as in the blocking call. Reordering it in one
            // place but not the other would make the two forms send different messages for the
            // same inputs.
            this.InvokeAsync("TrackableNumberValidationForGRNFileImportWithSave", new object[] {
                        Byds,
                        EmployeeID,
                        LogedInSiteID,
                        workSatationID,
                        TaxRate,
                        TaxGroupID,
                        TaxCode,
                        SecondGenTrackableAllow,
                        OverReceive,
                        PurchesOrderID,
                        strErrorString,
                        strDealerCode}, this.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion event for the save variant when it has subscribers. Without a
        /// subscriber, neither the returned bytes nor the error string reach the caller.
        /// </summary>
        private void OnTrackableNumberValidationForGRNFileImportWithSaveOperationCompleted(object arg) {
            if ((this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes along the full Results array, which for this operation holds both the
                // byte array and the returned error string.
                this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent?.Invoke(this, new TrackableNumberValidationForGRNFileImportWithSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRN", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string TrackableNumberValidationForGRN(string sTrackableNumber, string strDealerCode) {
            // Checks a single trackable number for a dealer with one blocking round trip and
            // returns the service's string reply.
            object[] results = this.Invoke("TrackableNumberValidationForGRN", new object[] {
                        sTrackableNumber,
                        strDealerCode});
            // The reply is returned as is. An empty or null string is whatever the service sent,
            // and this client does not interpret its meaning.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNAsync(string sTrackableNumber, string strDealerCode) {
            // Shorter overload with a null user state, for callers that start at most one of these
            // checks at a time.
            this.TrackableNumberValidationForGRNAsync(sTrackableNumber, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberValidationForGRNAsync(string sTrackableNumber, string strDealerCode, object userState) {
            // The same lazy creation of the callback as for the other operations.
            if ((this.TrackableNumberValidationForGRNOperationCompleted == null)) {
                this.TrackableNumberValidationForGRNOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberValidationForGRNOperationCompleted);
            }
            // Queues the request. Two checks started with the same non-null user state cannot be
            // told apart in the completion event, so give concurrent calls distinct states.
            this.InvokeAsync("TrackableNumberValidationForGRN", new object[] {
                        sTrackableNumber,
                        strDealerCode}, this.TrackableNumberValidationForGRNOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler raises TrackableNumberValidationForGRNCompleted directly once the null
        /// check passes, not through the null-conditional form used above.
        /// </summary>
        private void OnTrackableNumberValidationForGRNOperationCompleted(object arg) {
            if ((this.TrackableNumberValidationForGRNCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers get the string reply through the typed args built from Results.
                this.TrackableNumberValidationForGRNCompleted(this, new TrackableNumberValidationForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListTrackableNumberForSaleOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListTrackableNumberForSaleOrder(int SaleOrderID, int SaleOrderDetailID, string strDealerCode) {
            // Sends the sale order ID and the detail line ID together with the dealer code. The
            // order here must match the parameter list for the server to bind them correctly.
            object[] results = this.Invoke("ListTrackableNumberForSaleOrder", new object[] {
                        SaleOrderID,
                        SaleOrderDetailID,
                        strDealerCode});
            // The DataSet comes back exactly as deserialized. Tables and rows depend entirely on
            // what the service sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListTrackableNumberForSaleOrderAsync(int SaleOrderID, int SaleOrderDetailID, string strDealerCode) {
            // Delegates with a null user state.
            this.ListTrackableNumberForSaleOrderAsync(SaleOrderID, SaleOrderDetailID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListTrackableNumberForSaleOrderAsync(int SaleOrderID, int SaleOrderDetailID, string strDealerCode, object userState) {
            // Creates the callback once, on the first async call for this operation.
            if ((this.ListTrackableNumberForSaleOrderOperationCompleted == null)) {
                this.ListTrackableNumberForSaleOrderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListTrackableNumberForSaleOrderOperationCompleted);
            }
            // Starts the list request in the background. The DataSet is delivered only through
            // ListTrackableNumberForSaleOrderCompleted.
            this.InvokeAsync("ListTrackableNumberForSaleOrder", new object[] {
                        SaleOrderID,
                        SaleOrderDetailID,
                        strDealerCode}, this.ListTrackableNumberForSaleOrderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured at call start, so a UI subscriber can bind the DataSet
        /// without marshalling it itself.
        /// </summary>
        private void OnListTrackableNumberForSaleOrderOperationCompleted(object arg) {
            if ((this.ListTrackableNumberForSaleOrderCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands Results, Error, Cancelled and UserState to the typed args.
                this.ListTrackableNumberForSaleOrderCompleted(this, new ListTrackableNumberForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimReportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpfrontSubsidyClaimReportList(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode) {
            // Sends the date range as two DateTime values along with the status and the
            // department, category and provider IDs. The range is not checked on this side, so
            // DateFrom later than DateTo is sent to the service as given.
            object[] results = this.Invoke("UpfrontSubsidyClaimReportList", new object[] {
                        Status,
                        DateFrom,
                        DateTo,
                        DepartmentID,
                        ProductCategoryID,
                        ServiceProviderID,
                        strDealerCode});
            // Returns the report DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimReportListAsync(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode) {
            // Null user state overload of the report list request.
            this.UpfrontSubsidyClaimReportListAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimReportListAsync(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode, object userState) {
            // Lazy, one-time creation of the report list callback.
            if ((this.UpfrontSubsidyClaimReportListOperationCompleted == null)) {
                this.UpfrontSubsidyClaimReportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpfrontSubsidyClaimReportListOperationCompleted);
            }
            // Uses the same seven arguments in the same order as the blocking call.
            this.InvokeAsync("UpfrontSubsidyClaimReportList", new object[] {
                        Status,
                        DateFrom,
                        DateTo,
                        DepartmentID,
                        ProductCategoryID,
                        ServiceProviderID,
                        strDealerCode}, this.UpfrontSubsidyClaimReportListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Does nothing if UpfrontSubsidyClaimReportListCompleted has no subscribers.
        /// </summary>
        private void OnUpfrontSubsidyClaimReportListOperationCompleted(object arg) {
            if ((this.UpfrontSubsidyClaimReportListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the report result for subscribers.
                this.UpfrontSubsidyClaimReportListCompleted(this, new UpfrontSubsidyClaimReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimReportUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpfrontSubsidyClaimReportUpdate(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode) {
            // Takes the same filter values as the report list, so a caller can list and then
            // update with identical arguments. What the update covers is decided by the service.
            object[] results = this.Invoke("UpfrontSubsidyClaimReportUpdate", new object[] {
                        Status,
                        DateFrom,
                        DateTo,
                        DepartmentID,
                        ProductCategoryID,
                        ServiceProviderID,
                        strDealerCode});
            // The bool is unboxed from results[0]. A null there would throw, so this depends on
            // the service always returning a value.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimReportUpdateAsync(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode) {
            // Null user state overload of the update call.
            this.UpfrontSubsidyClaimReportUpdateAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimReportUpdateAsync(int Status, System.DateTime DateFrom, System.DateTime DateTo, int DepartmentID, int ProductCategoryID, int ServiceProviderID, string strDealerCode, object userState) {
            // Creates the update callback once and reuses it.
            if ((this.UpfrontSubsidyClaimReportUpdateOperationCompleted == null)) {
                this.UpfrontSubsidyClaimReportUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpfrontSubsidyClaimReportUpdateOperationCompleted);
            }
            // Starts the update without blocking. Whether it succeeded is known only once the
            // completion event reports its result or error.
            this.InvokeAsync("UpfrontSubsidyClaimReportUpdate", new object[] {
                        Status,
                        DateFrom,
                        DateTo,
                        DepartmentID,
                        ProductCategoryID,
                        ServiceProviderID,
                        strDealerCode}, this.UpfrontSubsidyClaimReportUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the update outcome to UpfrontSubsidyClaimReportUpdateCompleted subscribers, if
        /// any.
        /// </summary>
        private void OnUpfrontSubsidyClaimReportUpdateOperationCompleted(object arg) {
            if ((this.UpfrontSubsidyClaimReportUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the boxed bool from Results.
                this.UpfrontSubsidyClaimReportUpdateCompleted(this, new UpfrontSubsidyClaimReportUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteNumberSeriesUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object SiteNumberSeriesUpdate(int WorkstationID, string WorkstationReference, int SiteID, string strDealerCode) {
            // Sends the workstation ID, its reference string, the site ID and the dealer code to
            // the service in a single blocking request.
            object[] results = this.Invoke("SiteNumberSeriesUpdate", new object[] {
                        WorkstationID,
                        WorkstationReference,
                        SiteID,
                        strDealerCode});
            // The return type is object, so whatever the serializer produced for the reply is
            // passed through unchanged. Callers must cast the result themselves.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void SiteNumberSeriesUpdateAsync(int WorkstationID, string WorkstationReference, int SiteID, string strDealerCode) {
            // Null user state overload of the site number series update.
            this.SiteNumberSeriesUpdateAsync(WorkstationID, WorkstationReference, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SiteNumberSeriesUpdateAsync(int WorkstationID, string WorkstationReference, int SiteID, string strDealerCode, object userState) {
            // Lazy creation of the callback for the site number series update.
            if ((this.SiteNumberSeriesUpdateOperationCompleted == null)) {
                this.SiteNumberSeriesUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteNumberSeriesUpdateOperationCompleted);
            }
            // Argument order matches the blocking form.
            this.InvokeAsync("SiteNumberSeriesUpdate", new object[] {
                        WorkstationID,
                        WorkstationReference,
                        SiteID,
                        strDealerCode}, this.SiteNumberSeriesUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SiteNumberSeriesUpdateCompleted only when there are subscribers.
        /// </summary>
        private void OnSiteNumberSeriesUpdateOperationCompleted(object arg) {
            if ((this.SiteNumberSeriesUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Packs the untyped result with its error and cancel state.
                this.SiteNumberSeriesUpdateCompleted(this, new SiteNumberSeriesUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNextReference", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetNextReference(int SiteID, int WorkstationID, int ObjectTypeID, string strDealerCode) {
            // The order of the arguments is site, workstation, object type, then dealer. It
            // differs from SiteNumberSeriesUpdate, which puts the workstation first, so take care
            // when copying calls between the two.
            object[] results = this.Invoke("GetNextReference", new object[] {
                        SiteID,
                        WorkstationID,
                        ObjectTypeID,
                        strDealerCode});
            // Returns the reference string the service produced. Each call makes its own round
            // trip, and nothing is cached on this client.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetNextReferenceAsync(int SiteID, int WorkstationID, int ObjectTypeID, string strDealerCode) {
            // Null user state overload of the next reference lookup.
            this.GetNextReferenceAsync(SiteID, WorkstationID, ObjectTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetNextReferenceAsync(int SiteID, int WorkstationID, int ObjectTypeID, string strDealerCode, object userState) {
            // Creates the callback once and keeps it in its field.
            if ((this.GetNextReferenceOperationCompleted == null)) {
                this.GetNextReferenceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNextReferenceOperationCompleted);
            }
            // Queues the lookup. The string arrives through GetNextReferenceCompleted.
            this.InvokeAsync("GetNextReference", new object[] {
                        SiteID,
                        WorkstationID,
                        ObjectTypeID,
                        strDealerCode}, this.GetNextReferenceOperationCompleted, userState);
        }
        
        /// <summary>
        /// The handler for the next reference lookup, reached from the callback created in the
        /// Async overload.
        /// </summary>
        private void OnGetNextReferenceOperationCompleted(object arg) {
            if ((this.GetNextReferenceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds GetNextReferenceCompletedEventArgs from the raw outcome.
                this.GetNextReferenceCompleted(this, new GetNextReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RptDespatchList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RptDespatchList(int DespatchID, string strDealerCode) {
            // Asks for report data for one despatch by its ID. The DataSet is returned as the
            // service built it.
            object[] results = this.Invoke("RptDespatchList", new object[] {
                        DespatchID,
                        strDealerCode});
            // Cast of the first result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RptDespatchListAsync(int DespatchID, string strDealerCode) {
            // Null user state overload.
            this.RptDespatchListAsync(DespatchID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RptDespatchListAsync(int DespatchID, string strDealerCode, object userState) {
            // Creates the report callback on the first async use.
            if ((this.RptDespatchListOperationCompleted == null)) {
                this.RptDespatchListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRptDespatchListOperationCompleted);
            }
            // Starts the report request without blocking the caller.
            this.InvokeAsync("RptDespatchList", new object[] {
                        DespatchID,
                        strDealerCode}, this.RptDespatchListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the report outcome to RptDespatchListCompleted subscribers.
        /// </summary>
        private void OnRptDespatchListOperationCompleted(object arg) {
            if ((this.RptDespatchListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps Results and the error state for the event.
                this.RptDespatchListCompleted(this, new RptDespatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchList(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode) {
            // Sends the despatch, its detail line and the type of despatch. These are three
            // integers in a row, so swapping two of them still compiles and is sent without
            // complaint.
            object[] results = this.Invoke("DespatchList", new object[] {
                        DespatchID,
                        DespatchDetailID,
                        TypeOfDespatch,
                        strDealerCode});
            // Returns the list DataSet from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchListAsync(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode) {
            // Null user state overload.
            this.DespatchListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchListAsync(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode, object userState) {
            // One-time creation of the list callback.
            if ((this.DespatchListOperationCompleted == null)) {
                this.DespatchListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchListOperationCompleted);
            }
            // The argument order is identical to the blocking call.
            this.InvokeAsync("DespatchList", new object[] {
                        DespatchID,
                        DespatchDetailID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DespatchListCompleted when it has subscribers.
        /// </summary>
        private void OnDespatchListOperationCompleted(object arg) {
            if ((this.DespatchListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed args built from the raw completion state.
                this.DespatchListCompleted(this, new DespatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLookupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchLookupList(string strDealerCode) {
            // The only input is the dealer code, so the lookup data returned depends on that code
            // alone.
            object[] results = this.Invoke("DespatchLookupList", new object[] {
                        strDealerCode});
            // Returns the DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchLookupListAsync(string strDealerCode) {
            // Null user state overload.
            this.DespatchLookupListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchLookupListAsync(string strDealerCode, object userState) {
            // Lazy creation of the lookup callback.
            if ((this.DespatchLookupListOperationCompleted == null)) {
                this.DespatchLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchLookupListOperationCompleted);
            }
            // A one-element argument array holding only the dealer code.
            this.InvokeAsync("DespatchLookupList", new object[] {
                        strDealerCode}, this.DespatchLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the lookup result when anyone has subscribed.
        /// </summary>
        private void OnDespatchLookupListOperationCompleted(object arg) {
            if ((this.DespatchLookupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw outcome for DespatchLookupListCompleted.
                this.DespatchLookupListCompleted(this, new DespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierDespatchLookupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public byte[] SupplierDespatchLookupList(string strDealerCode) {
            // Unlike the other calls here, this request carries a SOAP header. The SoapHeader
            // attribute names the client member whose value is serialized into the header of this
            // request, so that member must be set before calling. The reply comes back as
            // base64-decoded bytes, not as a DataSet.
            object[] results = this.Invoke("SupplierDespatchLookupList", new object[] {
                        strDealerCode});
            // Returns the decoded byte array from results[0].
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SupplierDespatchLookupListAsync(string strDealerCode) {
            // Null user state overload. The async form is built the same way as the blocking one,
            // so the header member is included here too.
            this.SupplierDespatchLookupListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierDespatchLookupListAsync(string strDealerCode, object userState) {
            // Creates the supplier lookup callback once.
            if ((this.SupplierDespatchLookupListOperationCompleted == null)) {
                this.SupplierDespatchLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierDespatchLookupListOperationCompleted);
            }
            // Queues the request with only the dealer code in the argument array. The header value
            // is read from the client when the message is built.
            this.InvokeAsync("SupplierDespatchLookupList", new object[] {
                        strDealerCode}, this.SupplierDespatchLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SupplierDespatchLookupListCompleted if it has subscribers.
        /// </summary>
        private void OnSupplierDespatchLookupListOperationCompleted(object arg) {
            if ((this.SupplierDespatchLookupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw byte result through the typed args.
                this.SupplierDespatchLookupListCompleted(this, new SupplierDespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchWithEmployee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchSearchWithEmployee(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int EmployeeId, string strDealerCode, string CustomerDealerName) {
            // Sends fifteen filter values in signature order. strDealerCode is second to last
            // here, before CustomerDealerName, not last as in the other calls, so keep that in
            // mind when adding parameters. Several of the integers sit next to each other and can
            // be swapped without any compile error.
            object[] results = this.Invoke("DespatchSearchWithEmployee", new object[] {
                        DespatchReference,
                        StockTransfer_Sale_Reference,
                        DespatchStatusID,
                        DateFrom,
                        DateTo,
                        SendingSiteID,
                        ReceivingSiteID,
                        CourierTrackingNumber,
                        ChannelID,
                        DespatchTypeFilter,
                        TypeOfDespatch,
                        PostalDeliveryRef,
                        EmployeeId,
                        strDealerCode,
                        CustomerDealerName});
            // Returns the search results as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchSearchWithEmployeeAsync(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int EmployeeId, string strDealerCode, string CustomerDealerName) {
            // Passes all fifteen filters through with a null user state.
            this.DespatchSearchWithEmployeeAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName, null);
        }
        
        /// <remarks/>
        public void DespatchSearchWithEmployeeAsync(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int EmployeeId, string strDealerCode, string CustomerDealerName, object userState) {
            // Creates the search callback on the first async search and reuses it afterwards.
            if ((this.DespatchSearchWithEmployeeOperationCompleted == null)) {
                this.DespatchSearchWithEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearchWithEmployeeOperationCompleted);
            }
            // Starts the search in the background with the same argument order as the blocking
            // call. Results come back through the handler bound to
            // DespatchSearchWithEmployeeOperationCompleted.
            this.InvokeAsync("DespatchSearchWithEmployee", new object[] {
                        DespatchReference,
                        StockTransfer_Sale_Reference,
                        DespatchStatusID,
                        DateFrom,
                        DateTo,
                        SendingSiteID,
                        ReceivingSiteID,
                        CourierTrackingNumber,
                        ChannelID,
                        DespatchTypeFilter,
                        TypeOfDespatch,
                        PostalDeliveryRef,
                        EmployeeId,
                        strDealerCode,
                        CustomerDealerName}, this.DespatchSearchWithEmployeeOperationCompleted, userState);
        }
    }
}
