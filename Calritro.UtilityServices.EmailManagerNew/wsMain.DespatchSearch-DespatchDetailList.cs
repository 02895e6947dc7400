#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for DespatchSearchAsync. It stays null until that method first runs,
        /// then is reused for every later call on this instance.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchSearchOperationCompleted;
        
        /// <summary>
        /// Callback for the overload sent under the operation name DespatchSearch1. It is kept
        /// separate from the DespatchSearch field so the two overloads report to different
        /// completion delegates.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchSearch1OperationCompleted;
        
        /// <summary>
        /// Callback for DespatchSearchAltAsync, created on first use and shared by all later calls
        /// on this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchSearchAltOperationCompleted;
        
        /// <summary>
        /// Callback for DespatchSearchByWarehouseStatusAsync. The DataSet and byte variants of this
        /// search each keep their own callback.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchSearchByWarehouseStatusOperationCompleted;
        
        /// <summary>
        /// Callback for DespatchSearchByWarehouseStatusByteAsync. It routes completions to the
        /// byte-array completion delegate, not the DataSet one.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchSearchByWarehouseStatusByteOperationCompleted;
        
        /// <summary>
        /// Callback for PendingDespatchCollectionForManagerByteAsync, created lazily on the first
        /// asynchronous call.
        /// </summary>
        private System.Threading.SendOrPostCallback PendingDespatchCollectionForManagerByteOperationCompleted;
        
        /// <summary>
        /// Callback for PendingDespatchCollectionForManagerAsync. This is the DataSet twin of the
        /// byte operation above and has its own field.
        /// </summary>
        private System.Threading.SendOrPostCallback PendingDespatchCollectionForManagerOperationCompleted;
        
        /// <summary>
        /// Callback for PendingCustomerReceiveForManagerByteAsync, created lazily and then reused.
        /// </summary>
        private System.Threading.SendOrPostCallback PendingCustomerReceiveForManagerByteOperationCompleted;
        
        /// <summary>
        /// Callback for PendingDocumentPrintForManagerByteAsync, created lazily and then reused.
        /// </summary>
        private System.Threading.SendOrPostCallback PendingDocumentPrintForManagerByteOperationCompleted;
        
        /// <summary>
        /// Callback for PendingDespatchDeliveryForManagerByteAsync, created lazily and then reused.
        /// </summary>
        private System.Threading.SendOrPostCallback PendingDespatchDeliveryForManagerByteOperationCompleted;
        
        /// <summary>
        /// Callback for DespatchDetailListAsync, created lazily and then reused.
        /// </summary>
        private System.Threading.SendOrPostCallback DespatchDetailListOperationCompleted;
        
        /// <summary>
        /// Completion delegate read by OnDespatchSearchWithEmployeeOperationCompleted. While it is
        /// null, that method drops the finished call's result.
        /// </summary>
        private DespatchSearchWithEmployeeCompletedEventHandler despatchSearchWithEmployeeCompleted;
        
        /// <summary>
        /// Completion delegate for the thirteen-argument DespatchSearch. When null, asynchronous
        /// results and errors for that operation are discarded.
        /// </summary>
        private DespatchSearchCompletedEventHandler despatchSearchCompleted;
        
        /// <summary>
        /// Completion delegate for the DespatchSearch1 operation (the fourteen-argument overload
        /// with DespatchID). It is separate from despatchSearchCompleted.
        /// </summary>
        private DespatchSearch1CompletedEventHandler despatchSearch1Completed;
        
        /// <summary>
        /// Completion delegate for DespatchSearchAlt, raised from
        /// OnDespatchSearchAltOperationCompleted when assigned.
        /// </summary>
        private DespatchSearchAltCompletedEventHandler despatchSearchAltCompleted;
        
        /// <summary>
        /// Completion delegate for the DataSet form of DespatchSearchByWarehouseStatus.
        /// </summary>
        private DespatchSearchByWarehouseStatusCompletedEventHandler despatchSearchByWarehouseStatusCompleted;
        
        /// <summary>
        /// Completion delegate for the byte-array form of DespatchSearchByWarehouseStatus.
        /// </summary>
        private DespatchSearchByWarehouseStatusByteCompletedEventHandler despatchSearchByWarehouseStatusByteCompleted;
        
        /// <summary>
        /// Completion delegate for PendingDespatchCollectionForManagerByte.
        /// </summary>
        private PendingDespatchCollectionForManagerByteCompletedEventHandler pendingDespatchCollectionForManagerByteCompleted;
        
        /// <summary>
        /// Completion delegate for the DataSet form PendingDespatchCollectionForManager.
        /// </summary>
        private PendingDespatchCollectionForManagerCompletedEventHandler pendingDespatchCollectionForManagerCompleted;
        
        /// <summary>
        /// Completion delegate for PendingCustomerReceiveForManagerByte.
        /// </summary>
        private PendingCustomerReceiveForManagerByteCompletedEventHandler pendingCustomerReceiveForManagerByteCompleted;
        
        /// <summary>
        /// Completion delegate for PendingDocumentPrintForManagerByte.
        /// </summary>
        private PendingDocumentPrintForManagerByteCompletedEventHandler pendingDocumentPrintForManagerByteCompleted;
        
        /// <summary>
        /// Completion delegate for PendingDespatchDeliveryForManagerByte.
        /// </summary>
        private PendingDespatchDeliveryForManagerByteCompletedEventHandler pendingDespatchDeliveryForManagerByteCompleted;
        
        /// <summary>
        /// Completion delegate for DespatchDetailList. When null, that operation's asynchronous
        /// results are silently discarded.
        /// </summary>
        private DespatchDetailListCompletedEventHandler despatchDetailListCompleted;
        
        /// <summary>
        /// Converts a finished call's base-class args into
        /// DespatchSearchWithEmployeeCompletedEventArgs. arg must be an InvokeCompletedEventArgs,
        /// or the cast below throws InvalidCastException.
        /// </summary>
        private void OnDespatchSearchWithEmployeeOperationCompleted(object arg) {
            // With no delegate attached, nothing is raised, so a failure carried in Error goes
            // unnoticed as well.
            if ((this.despatchSearchWithEmployeeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array is passed whole, together with Error, Cancelled and the
                // caller's UserState, so a handler can match this completion to the call that
                // started it.
                this.despatchSearchWithEmployeeCompleted(this, new DespatchSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Uses the document/literal wrapped binding: the arguments travel as child elements of a
        /// request element named after the operation in the service namespace. The first attribute
        /// string is sent as the SOAP action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchSearch(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, string strDealerCode) {
            // Invoke blocks until the response arrives and throws on a SOAP fault or transport
            // error. The string must name this method so the base class finds its message
            // metadata. Each array slot is serialized against the parameter in the same position,
            // so swapping DateFrom and DateTo here would send a reversed range without any compile
            // error.
            object[] results = this.Invoke("DespatchSearch", new object[] {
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
                        strDealerCode});
            // There are no out or ref parameters, so slot 0 holds the return value. A response
            // without a result element yields null from this cast rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the same call with a null user state, so every completion from this overload
        /// carries null in UserState and callers cannot tell parallel calls apart by it.
        /// </summary>
        public void DespatchSearchAsync(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, string strDealerCode) {
            this.DespatchSearchAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns at once; the DataSet arrives later through despatchSearchCompleted. The argument
        /// list must stay in the same order as the blocking DespatchSearch.
        /// </summary>
        public void DespatchSearchAsync(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, string strDealerCode, object userState) {
            // Built on first use only, so every DespatchSearchAsync call on this instance reports
            // through the same delegate instance.
            if ((this.DespatchSearchOperationCompleted == null)) {
                this.DespatchSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearchOperationCompleted);
            }
            // InvokeAsync captures the caller's synchronization context, so under a UI context the
            // callback runs on the UI thread. userState is handed back unchanged in the completion
            // args.
            this.InvokeAsync("DespatchSearch", new object[] {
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
                        strDealerCode}, this.DespatchSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for the thirteen-argument DespatchSearch. It casts arg to
        /// InvokeCompletedEventArgs and raises despatchSearchCompleted only if a handler is
        /// attached.
        /// </summary>
        private void OnDespatchSearchOperationCompleted(object arg) {
            if ((this.despatchSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchSearchCompleted(this, new DespatchSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName gives this C# overload the operation name DespatchSearch1, which Invoke and
        /// InvokeAsync use below. On the wire it is a separate operation: it has its own SOAP
        /// action, the request element is DespatchSearchByDespatchID, the response element is
        /// DespatchSearchByDespatchIDResponse, and the return value is read from
        /// DespatchSearchByDespatchIDResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="DespatchSearch1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByDespatchID", RequestElementName="DespatchSearchByDespatchID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="DespatchSearchByDespatchIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("DespatchSearchByDespatchIDResult")]
        public System.Data.DataSet DespatchSearch(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int DespatchID, string strDealerCode) {
            // Passes the MessageName, not the shared C# name, so the base class finds this
            // overload's metadata. The list equals DespatchSearch's with DespatchID inserted
            // between PostalDeliveryRef and strDealerCode, fourteen values in all.
            object[] results = this.Invoke("DespatchSearch1", new object[] {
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
                        DespatchID,
                        strDealerCode});
            // Slot 0 holds the content of DespatchSearchByDespatchIDResult, cast to a DataSet. It
            // is null when the service returns no result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the DespatchSearch1 operation with a null user state. The result comes through
        /// despatchSearch1Completed, not despatchSearchCompleted.
        /// </summary>
        public void DespatchSearch1Async(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int DespatchID, string strDealerCode) {
            this.DespatchSearch1Async(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode, null);
        }
        
        /// <summary>
        /// Takes the same fourteen arguments as the blocking overload plus a caller token that
        /// comes back in the completion args.
        /// </summary>
        public void DespatchSearch1Async(string DespatchReference, string StockTransfer_Sale_Reference, int DespatchStatusID, System.DateTime DateFrom, System.DateTime DateTo, int SendingSiteID, int ReceivingSiteID, string CourierTrackingNumber, int ChannelID, int DespatchTypeFilter, int TypeOfDespatch, string PostalDeliveryRef, int DespatchID, string strDealerCode, object userState) {
            // Lazily creates the DespatchSearch1 callback, kept apart from the one used by
            // DespatchSearchAsync.
            if ((this.DespatchSearch1OperationCompleted == null)) {
                this.DespatchSearch1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearch1OperationCompleted);
            }
            // The name must be DespatchSearch1 here too. Using DespatchSearch would pair these
            // fourteen values with the thirteen-parameter operation's metadata.
            this.InvokeAsync("DespatchSearch1", new object[] {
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
                        DespatchID,
                        strDealerCode}, this.DespatchSearch1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises despatchSearch1Completed with typed args built from the base-class completion
        /// data. It does nothing when no handler is attached.
        /// </summary>
        private void OnDespatchSearch1OperationCompleted(object arg) {
            if ((this.despatchSearch1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchSearch1Completed(this, new DespatchSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Wrapped literal operation with seven inputs. It takes a sale order reference and id in
        /// place of the date range, status and site ids used by DespatchSearch.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchAlt", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchSearchAlt(string DespatchReference, string SaleOrderRef, int SaleOrderID, string CourierTrackingNumber, int ChannelID, int TypeOfDespatch, string strDealerCode) {
            // Order matters: SaleOrderRef then SaleOrderID follow DespatchReference, matching the
            // parameter positions the serializer uses.
            object[] results = this.Invoke("DespatchSearchAlt", new object[] {
                        DespatchReference,
                        SaleOrderRef,
                        SaleOrderID,
                        CourierTrackingNumber,
                        ChannelID,
                        TypeOfDespatch,
                        strDealerCode});
            // Casts the first result slot to a DataSet. The cast gives null if the response has no
            // result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts DespatchSearchAlt with a null user state.
        /// </summary>
        public void DespatchSearchAltAsync(string DespatchReference, string SaleOrderRef, int SaleOrderID, string CourierTrackingNumber, int ChannelID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchSearchAltAsync(DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the outcome is delivered later through despatchSearchAltCompleted.
        /// </summary>
        public void DespatchSearchAltAsync(string DespatchReference, string SaleOrderRef, int SaleOrderID, string CourierTrackingNumber, int ChannelID, int TypeOfDespatch, string strDealerCode, object userState) {
            // Callback created once and then reused by every DespatchSearchAltAsync call on this
            // instance.
            if ((this.DespatchSearchAltOperationCompleted == null)) {
                this.DespatchSearchAltOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearchAltOperationCompleted);
            }
            // Sends the same seven values in the same order as the blocking DespatchSearchAlt.
            this.InvokeAsync("DespatchSearchAlt", new object[] {
                        DespatchReference,
                        SaleOrderRef,
                        SaleOrderID,
                        CourierTrackingNumber,
                        ChannelID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchSearchAltOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises despatchSearchAltCompleted when attached and otherwise drops the outcome,
        /// including any error.
        /// </summary>
        private void OnDespatchSearchAltOperationCompleted(object arg) {
            if ((this.despatchSearchAltCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchSearchAltCompleted(this, new DespatchSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Five inputs, all ints except strDealerCode. The result is returned as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByWarehouseStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchSearchByWarehouseStatus(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode) {
            // Argument order follows the signature: warehouse status, stock site, despatch type,
            // employee id, dealer code.
            object[] results = this.Invoke("DespatchSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode});
            // Returns slot 0 as a DataSet, null if the response carries no result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the DataSet form with a null user state.
        /// </summary>
        public void DespatchSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode) {
            this.DespatchSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Result arrives through despatchSearchByWarehouseStatusCompleted; userState is echoed
        /// back to the handler.
        /// </summary>
        public void DespatchSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, object userState) {
            // Created on first use and shared by later calls on this instance.
            if ((this.DespatchSearchByWarehouseStatusOperationCompleted == null)) {
                this.DespatchSearchByWarehouseStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearchByWarehouseStatusOperationCompleted);
            }
            // Must list the same five values in the same order as the blocking form.
            this.InvokeAsync("DespatchSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode}, this.DespatchSearchByWarehouseStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for the DataSet form. It builds
        /// DespatchSearchByWarehouseStatusCompletedEventArgs from the base-class args.
        /// </summary>
        private void OnDespatchSearchByWarehouseStatusOperationCompleted(object arg) {
            if ((this.despatchSearchByWarehouseStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchSearchByWarehouseStatusCompleted(this, new DespatchSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same five inputs as DespatchSearchByWarehouseStatus, but the return attribute
        /// marks the result as base64Binary. The response element holds base64 text, which the
        /// serializer decodes into the byte array; what those bytes encode is not set by this
        /// proxy.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByWarehouseStatusByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DespatchSearchByWarehouseStatusByte(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode) {
            // Shares the argument order of the DataSet form, so a change to one parameter list
            // must be made in both.
            object[] results = this.Invoke("DespatchSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode});
            // A missing result element gives a null array, so callers must check for null before
            // reading its Length.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the byte form with a null user state.
        /// </summary>
        public void DespatchSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode) {
            this.DespatchSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The decoded bytes arrive later through despatchSearchByWarehouseStatusByteCompleted.
        /// </summary>
        public void DespatchSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, object userState) {
            // Lazily creates a callback separate from the DataSet form's.
            if ((this.DespatchSearchByWarehouseStatusByteOperationCompleted == null)) {
                this.DespatchSearchByWarehouseStatusByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSearchByWarehouseStatusByteOperationCompleted);
            }
            // Same five values, same order as the blocking byte form.
            this.InvokeAsync("DespatchSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode}, this.DespatchSearchByWarehouseStatusByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the byte-form completion delegate when attached; otherwise the decoded array is
        /// dropped.
        /// </summary>
        private void OnDespatchSearchByWarehouseStatusByteOperationCompleted(object arg) {
            if ((this.despatchSearchByWarehouseStatusByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchSearchByWarehouseStatusByteCompleted(this, new DespatchSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Nine inputs: the five warehouse-status inputs followed by a despatch reference, delivery
        /// method, channel and dealer category. The result comes back as base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchCollectionForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingDespatchCollectionForManagerByte(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID) {
            // Positions six to nine follow the signature: sDespatchReference, iDeliveryMethodID,
            // iChannelID, iDealerCategoryID.
            object[] results = this.Invoke("PendingDespatchCollectionForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID,
                        iDealerCategoryID});
            // Returns the decoded bytes from slot 0, or null if the response has no result.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the byte form with a null user state.
        /// </summary>
        public void PendingDespatchCollectionForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID) {
            this.PendingDespatchCollectionForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID, null);
        }
        
        /// <summary>
        /// Non-blocking; completion comes through pendingDespatchCollectionForManagerByteCompleted.
        /// </summary>
        public void PendingDespatchCollectionForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID, object userState) {
            // Created once and then reused for this operation.
            if ((this.PendingDespatchCollectionForManagerByteOperationCompleted == null)) {
                this.PendingDespatchCollectionForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingDespatchCollectionForManagerByteOperationCompleted);
            }
            // Same nine values, same order as the blocking byte form.
            this.InvokeAsync("PendingDespatchCollectionForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID,
                        iDealerCategoryID}, this.PendingDespatchCollectionForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion delegate only when one is attached.
        /// </summary>
        private void OnPendingDespatchCollectionForManagerByteOperationCompleted(object arg) {
            if ((this.pendingDespatchCollectionForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.pendingDespatchCollectionForManagerByteCompleted(this, new PendingDespatchCollectionForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// DataSet counterpart of PendingDespatchCollectionForManagerByte. It has the same nine
        /// inputs but no base64 return attribute, so the result deserializes as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchCollectionForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PendingDespatchCollectionForManager(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID) {
            // Keep this list in step with the byte twin; both operations take their values in the
            // same order.
            object[] results = this.Invoke("PendingDespatchCollectionForManager", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID,
                        iDealerCategoryID});
            // Slot 0 cast to DataSet; null when the response has no result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the DataSet form with a null user state.
        /// </summary>
        public void PendingDespatchCollectionForManagerAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID) {
            this.PendingDespatchCollectionForManagerAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID, null);
        }
        
        /// <summary>
        /// Result arrives through pendingDespatchCollectionForManagerCompleted, separate from the
        /// byte form's delegate.
        /// </summary>
        public void PendingDespatchCollectionForManagerAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, int iDealerCategoryID, object userState) {
            // Created lazily, separately from the byte form's callback.
            if ((this.PendingDespatchCollectionForManagerOperationCompleted == null)) {
                this.PendingDespatchCollectionForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingDespatchCollectionForManagerOperationCompleted);
            }
            // Same nine values in the same order as the blocking DataSet form.
            this.InvokeAsync("PendingDespatchCollectionForManager", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID,
                        iDealerCategoryID}, this.PendingDespatchCollectionForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the DataSet-form completion delegate when attached.
        /// </summary>
        private void OnPendingDespatchCollectionForManagerOperationCompleted(object arg) {
            if ((this.pendingDespatchCollectionForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.pendingDespatchCollectionForManagerCompleted(this, new PendingDespatchCollectionForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eight inputs: the collection operation's list without iDealerCategoryID. The result is
        /// base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingCustomerReceiveForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingCustomerReceiveForManagerByte(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID) {
            // Ends at iChannelID; adding a value here without changing the signature would
            // misalign the serialized parameters.
            object[] results = this.Invoke("PendingCustomerReceiveForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID});
            // Decoded bytes from slot 0, or null if the response has no result.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the operation with a null user state.
        /// </summary>
        public void PendingCustomerReceiveForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID) {
            this.PendingCustomerReceiveForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, null);
        }
        
        /// <summary>
        /// Non-blocking; completion comes through pendingCustomerReceiveForManagerByteCompleted.
        /// </summary>
        public void PendingCustomerReceiveForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, object userState) {
            // Created once and reused for this operation.
            if ((this.PendingCustomerReceiveForManagerByteOperationCompleted == null)) {
                this.PendingCustomerReceiveForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingCustomerReceiveForManagerByteOperationCompleted);
            }
            // Same eight values and order as the blocking form.
            this.InvokeAsync("PendingCustomerReceiveForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID}, this.PendingCustomerReceiveForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion delegate only when one is attached.
        /// </summary>
        private void OnPendingCustomerReceiveForManagerByteOperationCompleted(object arg) {
            if ((this.pendingCustomerReceiveForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.pendingCustomerReceiveForManagerByteCompleted(this, new PendingCustomerReceiveForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same eight inputs as PendingCustomerReceiveForManagerByte under its own SOAP
        /// action. The result is base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDocumentPrintForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingDocumentPrintForManagerByte(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID) {
            // Argument order matches the signature, ending with iDeliveryMethodID and iChannelID.
            object[] results = this.Invoke("PendingDocumentPrintForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID});
            // Decoded bytes from slot 0, or null if the response has no result.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the operation with a null user state.
        /// </summary>
        public void PendingDocumentPrintForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID) {
            this.PendingDocumentPrintForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, null);
        }
        
        /// <summary>
        /// Non-blocking; completion comes through pendingDocumentPrintForManagerByteCompleted.
        /// </summary>
        public void PendingDocumentPrintForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, int iChannelID, object userState) {
            // Lazily creates this operation's own callback.
            if ((this.PendingDocumentPrintForManagerByteOperationCompleted == null)) {
                this.PendingDocumentPrintForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingDocumentPrintForManagerByteOperationCompleted);
            }
            // Same eight values and order as the blocking form.
            this.InvokeAsync("PendingDocumentPrintForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        iChannelID}, this.PendingDocumentPrintForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion delegate only when one is attached.
        /// </summary>
        private void OnPendingDocumentPrintForManagerByteOperationCompleted(object arg) {
            if ((this.pendingDocumentPrintForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.pendingDocumentPrintForManagerByteCompleted(this, new PendingDocumentPrintForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eight inputs like the two operations above, except that the last is the string
        /// sTrackaningNo instead of the int iChannelID. The result is base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchDeliveryForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingDespatchDeliveryForManagerByte(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, string sTrackaningNo) {
            // sTrackaningNo fills the slot that iChannelID takes in the neighbouring operations,
            // so these argument lists cannot be copied between them.
            object[] results = this.Invoke("PendingDespatchDeliveryForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        sTrackaningNo});
            // Decoded bytes from slot 0, or null if the response has no result.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the operation with a null user state.
        /// </summary>
        public void PendingDespatchDeliveryForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, string sTrackaningNo) {
            this.PendingDespatchDeliveryForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, sTrackaningNo, null);
        }
        
        /// <summary>
        /// Non-blocking; completion comes through pendingDespatchDeliveryForManagerByteCompleted.
        /// </summary>
        public void PendingDespatchDeliveryForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int TypeOfDespatch, int LogedInEmployeeID, string strDealerCode, string sDespatchReference, int iDeliveryMethodID, string sTrackaningNo, object userState) {
            // Created on first use and reused afterwards.
            if ((this.PendingDespatchDeliveryForManagerByteOperationCompleted == null)) {
                this.PendingDespatchDeliveryForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingDespatchDeliveryForManagerByteOperationCompleted);
            }
            // Same eight values, ending with sTrackaningNo, as in the blocking form.
            this.InvokeAsync("PendingDespatchDeliveryForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        TypeOfDespatch,
                        LogedInEmployeeID,
                        strDealerCode,
                        sDespatchReference,
                        iDeliveryMethodID,
                        sTrackaningNo}, this.PendingDespatchDeliveryForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion delegate only when one is attached.
        /// </summary>
        private void OnPendingDespatchDeliveryForManagerByteOperationCompleted(object arg) {
            if ((this.pendingDespatchDeliveryForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.pendingDespatchDeliveryForManagerByteCompleted(this, new PendingDespatchDeliveryForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four inputs: despatch id, detail id, despatch type and dealer code. The result is
        /// returned as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchDetailList(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode) {
            // Order follows the signature: DespatchID before DespatchDetailID.
            object[] results = this.Invoke("DespatchDetailList", new object[] {
                        DespatchID,
                        DespatchDetailID,
                        TypeOfDespatch,
                        strDealerCode});
            // Slot 0 cast to DataSet, or null if the response has no result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the detail list call with a null user state.
        /// </summary>
        public void DespatchDetailListAsync(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchDetailListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking; the DataSet arrives through despatchDetailListCompleted, along with the
        /// caller's userState.
        /// </summary>
        public void DespatchDetailListAsync(int DespatchID, int DespatchDetailID, int TypeOfDespatch, string strDealerCode, object userState) {
            // Created lazily and reused by later calls on this instance.
            if ((this.DespatchDetailListOperationCompleted == null)) {
                this.DespatchDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchDetailListOperationCompleted);
            }
            // Same four values in the same order as the blocking DespatchDetailList.
            this.InvokeAsync("DespatchDetailList", new object[] {
                        DespatchID,
                        DespatchDetailID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for DespatchDetailList. With no handler attached, the result and any
        /// error are discarded.
        /// </summary>
        private void OnDespatchDetailListOperationCompleted(object arg) {
            if ((this.despatchDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.despatchDetailListCompleted(this, new DespatchDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
