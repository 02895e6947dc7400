#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The attribute makes this a document/literal call with wrapped parameters. The three
        /// arguments travel as child elements of one request element named after the operation, and
        /// the reply is read from the matching response element. The first attribute argument is
        /// the SOAPAction header value the server uses to pick the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductListforGRN", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchProductListforGRN(int iDespathID, int iGRNID, string strDealerCode) {
            // Invoke finds this method by the name string and maps the array onto its parameter
            // list by position. The array order must therefore match the signature, and the string
            // must match the method name. The call blocks until the reply arrives and throws, for
            // example a SoapException, when the server returns a fault.
            object[] results = this.Invoke("DespatchProductListforGRN", new object[] {
                        iDespathID,
                        iGRNID,
                        strDealerCode});
            // results[0] is the deserialized return element. The cast hands back that DataSet,
            // which is a new object built from the reply XML.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null user state, so the completion event cannot tell this call
        /// apart from other pending calls of the same operation.
        /// </summary>
        public void DespatchProductListforGRNAsync(int iDespathID, int iGRNID, string strDealerCode) {
            this.DespatchProductListforGRNAsync(iDespathID, iGRNID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState comes back unchanged as the completion event's UserState, which lets callers
        /// running several of these at once match each result to its request.
        /// </summary>
        public void DespatchProductListforGRNAsync(int iDespathID, int iGRNID, string strDealerCode, object userState) {
            // The callback is built once per client instance and kept in the field, so every later
            // call reuses the same delegate.
            if ((this.DespatchProductListforGRNOperationCompleted == null)) {
                this.DespatchProductListforGRNOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchProductListforGRNOperationCompleted);
            }
            // InvokeAsync returns at once. The callback is posted through the synchronization
            // context that was current when this call was made, so in a UI app the completion
            // handler runs on the UI thread.
            this.InvokeAsync("DespatchProductListforGRN", new object[] {
                        iDespathID,
                        iGRNID,
                        strDealerCode}, this.DespatchProductListforGRNOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call ends, whether it succeeded, faulted or was cancelled.
        /// With no subscriber on the event, the outcome is dropped and no exception surfaces
        /// anywhere.
        /// </summary>
        private void OnDespatchProductListforGRNOperationCompleted(object arg) {
            if ((this.DespatchProductListforGRNCompletedEvent != null)) {
                // arg is the InvokeCompletedEventArgs that InvokeAsync passes to its callback.
                // Results holds the return value at index 0, and Error holds any exception instead
                // of it being thrown.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the raw results array together with Error and Cancelled. A
                // handler must check those two before reading the result, since a failed call has
                // no return value.
                this.DespatchProductListforGRNCompletedEvent?.Invoke(this, new DespatchProductListforGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same wrapped document/literal shape as the other operations, but two of the three child
        /// elements carry whole DataSets written as XML.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalGRNSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InternalGRNSave(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, string strDealerCode) {
            // Each DataSet is written with its schema and rows, so the request grows with the
            // data. The order must stay dsChanges, dsReceivedGoods, strDealerCode; swapping the
            // two DataSets would still compile but would send each under the other's element.
            object[] results = this.Invoke("InternalGRNSave", new object[] {
                        dsChanges,
                        dsReceivedGoods,
                        strDealerCode});
            // The returned DataSet is built from the response XML and is a separate object from
            // both DataSets passed in. Anything the server changed is visible only through this
            // return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes null as the user state.
        /// </summary>
        public void InternalGRNSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, string strDealerCode) {
            this.InternalGRNSaveAsync(dsChanges, dsReceivedGoods, strDealerCode, null);
        }
        
        /// <summary>
        /// Same asynchronous path as the blocking call. userState is echoed back in the completion
        /// event so the reply can be matched to this request.
        /// </summary>
        public void InternalGRNSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, string strDealerCode, object userState) {
            // Created on first use; the same delegate then serves every later InternalGRNSave call
            // on this instance.
            if ((this.InternalGRNSaveOperationCompleted == null)) {
                this.InternalGRNSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInternalGRNSaveOperationCompleted);
            }
            // Starts the request and returns immediately. Neither the reply nor a fault reaches
            // the caller here; both arrive only through the completion event.
            this.InvokeAsync("InternalGRNSave", new object[] {
                        dsChanges,
                        dsReceivedGoods,
                        strDealerCode}, this.InternalGRNSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for InternalGRNSave; it does nothing when the event has no
        /// subscribers.
        /// </summary>
        private void OnInternalGRNSaveOperationCompleted(object arg) {
            if ((this.InternalGRNSaveCompletedEvent != null)) {
                // The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState pass through unchanged; the returned DataSet,
                // when there is one, sits in Results.
                this.InternalGRNSaveCompletedEvent?.Invoke(this, new InternalGRNSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same three arguments as DespatchProductListforGRN but names a different
        /// SOAPAction and request element, so the server runs a separate operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchReceivedproductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchReceivedproductList(int iDespathID, int iGRNID, string strDealerCode) {
            // Values go in signature order, because Invoke matches them to this method's
            // parameters by position.
            object[] results = this.Invoke("DespatchReceivedproductList", new object[] {
                        iDespathID,
                        iGRNID,
                        strDealerCode});
            // Returns the first element of the reply, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DespatchReceivedproductListAsync(int iDespathID, int iGRNID, string strDealerCode) {
            this.DespatchReceivedproductListAsync(iDespathID, iGRNID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same pattern as the other Async overloads; userState is handed back in the completion
        /// event.
        /// </summary>
        public void DespatchReceivedproductListAsync(int iDespathID, int iGRNID, string strDealerCode, object userState) {
            // One delegate per instance, created the first time this operation runs
            // asynchronously.
            if ((this.DespatchReceivedproductListOperationCompleted == null)) {
                this.DespatchReceivedproductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchReceivedproductListOperationCompleted);
            }
            // Returns before the reply arrives; the stored callback receives the outcome later.
            this.InvokeAsync("DespatchReceivedproductList", new object[] {
                        iDespathID,
                        iGRNID,
                        strDealerCode}, this.DespatchReceivedproductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DespatchReceivedproductListCompleted, but only when a handler is attached.
        /// </summary>
        private void OnDespatchReceivedproductListOperationCompleted(object arg) {
            if ((this.DespatchReceivedproductListCompletedEvent != null)) {
                // Unpacks the library's completion args so their fields can be copied into the
                // typed args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A handler reading the result must first check Error and Cancelled on the args.
                this.DespatchReceivedproductListCompletedEvent?.Invoke(this, new DespatchReceivedproductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends eleven parameters as child elements named after the parameters. DateTime is a
        /// value type, so both dates are always written as xs:dateTime, even when left at
        /// DateTime.MinValue.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OutstandingDeliveriesSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet OutstandingDeliveriesSearch(string TRackingNumber, string OrderReference, int OrderStatusID, int SupplierID, int Type, int SiteID, string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, string ProductCode, string ProductName) {
            // The array lists all eleven values in signature order. Swapping two values of the
            // same type, such as SupplierID and SiteID, still compiles but sends each under the
            // other's element, which would search on the wrong site and supplier.
            object[] results = this.Invoke("OutstandingDeliveriesSearch", new object[] {
                        TRackingNumber,
                        OrderReference,
                        OrderStatusID,
                        SupplierID,
                        Type,
                        SiteID,
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        ProductCode,
                        ProductName});
            // The search result comes back as the reply's first element, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eleven values with a null user state.
        /// </summary>
        public void OutstandingDeliveriesSearchAsync(string TRackingNumber, string OrderReference, int OrderStatusID, int SupplierID, int Type, int SiteID, string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, string ProductCode, string ProductName) {
            this.OutstandingDeliveriesSearchAsync(TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName, null);
        }
        
        /// <summary>
        /// userState travels alongside the request and comes back in the completion event,
        /// unchanged.
        /// </summary>
        public void OutstandingDeliveriesSearchAsync(string TRackingNumber, string OrderReference, int OrderStatusID, int SupplierID, int Type, int SiteID, string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, string ProductCode, string ProductName, object userState) {
            // Delegate created once and reused for later searches on this instance.
            if ((this.OutstandingDeliveriesSearchOperationCompleted == null)) {
                this.OutstandingDeliveriesSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnOutstandingDeliveriesSearchOperationCompleted);
            }
            // The value order must match the blocking call and the signature, since the same
            // positional mapping applies.
            this.InvokeAsync("OutstandingDeliveriesSearch", new object[] {
                        TRackingNumber,
                        OrderReference,
                        OrderStatusID,
                        SupplierID,
                        Type,
                        SiteID,
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        ProductCode,
                        ProductName}, this.OutstandingDeliveriesSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for the search; the result is lost if no handler is attached.
        /// </summary>
        private void OnOutstandingDeliveriesSearchOperationCompleted(object arg) {
            if ((this.OutstandingDeliveriesSearchCompletedEvent != null)) {
                // arg carries Results, Error, Cancelled and UserState from the finished call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap those four values unchanged for the subscriber.
                this.OutstandingDeliveriesSearchCompletedEvent?.Invoke(this, new OutstandingDeliveriesSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The only operation shown here whose reply is an int.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNOutstandingCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GRNOutstandingCheck(int iPurchaseOrderID, int iDespatchID, int bExternal, string strDealerCode) {
            // bExternal is declared as an int, not a bool, so a number goes on the wire in its
            // element.
            object[] results = this.Invoke("GRNOutstandingCheck", new object[] {
                        iPurchaseOrderID,
                        iDespatchID,
                        bExternal,
                        strDealerCode});
            // results[0] holds a boxed int read from the reply, and the cast unboxes it. A reply
            // element holding 3, for example, returns 3.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void GRNOutstandingCheckAsync(int iPurchaseOrderID, int iDespatchID, int bExternal, string strDealerCode) {
            this.GRNOutstandingCheckAsync(iPurchaseOrderID, iDespatchID, bExternal, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of GRNOutstandingCheck; userState is echoed back in the completion event.
        /// </summary>
        public void GRNOutstandingCheckAsync(int iPurchaseOrderID, int iDespatchID, int bExternal, string strDealerCode, object userState) {
            // Delegate built on first asynchronous use and stored for reuse.
            if ((this.GRNOutstandingCheckOperationCompleted == null)) {
                this.GRNOutstandingCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNOutstandingCheckOperationCompleted);
            }
            // Sends the four values in signature order and returns before the reply arrives.
            this.InvokeAsync("GRNOutstandingCheck", new object[] {
                        iPurchaseOrderID,
                        iDespatchID,
                        bExternal,
                        strDealerCode}, this.GRNOutstandingCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GRNOutstandingCheckCompleted when a handler is attached; otherwise it drops the
        /// result.
        /// </summary>
        private void OnGRNOutstandingCheckOperationCompleted(object arg) {
            if ((this.GRNOutstandingCheckCompletedEvent != null)) {
                // The int result, if the call succeeded, is at index 0 of invokeArgs.Results.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded so the handler can tell a failed call from a
                // real result.
                this.GRNOutstandingCheckCompletedEvent?.Invoke(this, new GRNOutstandingCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The whole ID list is one string argument, passed through as is. This method neither
        /// builds nor checks its format.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForIDList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForIDList(string TrackableItemIDList, string strDealerCode) {
            // Two values, in signature order: the ID list string, then the dealer code.
            object[] results = this.Invoke("TrackableItemListForIDList", new object[] {
                        TrackableItemIDList,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableItemListForIDListAsync(string TrackableItemIDList, string strDealerCode) {
            this.TrackableItemListForIDListAsync(TrackableItemIDList, strDealerCode, null);
        }
        
        /// <summary>
        /// userState identifies this request in the completion event.
        /// </summary>
        public void TrackableItemListForIDListAsync(string TrackableItemIDList, string strDealerCode, object userState) {
            // Delegate created once per instance and reused.
            if ((this.TrackableItemListForIDListOperationCompleted == null)) {
                this.TrackableItemListForIDListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForIDListOperationCompleted);
            }
            // Returns immediately; the result arrives through the completion event.
            this.InvokeAsync("TrackableItemListForIDList", new object[] {
                        TrackableItemIDList,
                        strDealerCode}, this.TrackableItemListForIDListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback; does nothing if TrackableItemListForIDListCompleted has no
        /// subscribers.
        /// </summary>
        private void OnTrackableItemListForIDListOperationCompleted(object arg) {
            if ((this.TrackableItemListForIDListCompletedEvent != null)) {
                // The cast relies on the shape of the args InvokeAsync passes to its callbacks.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the typed args
                // unchanged.
                this.TrackableItemListForIDListCompletedEvent?.Invoke(this, new TrackableItemListForIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Five arguments, four of them ints placed next to each other, so their order in calls is
        /// easy to get wrong without a compile error.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PickTrackableItem", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PickTrackableItem(int SiteID, int ProductID, int TrackableItemID, int ConnectionID, string strDealerCode) {
            // Positional order here is SiteID, ProductID, TrackableItemID, ConnectionID,
            // strDealerCode, and it must match the signature exactly.
            object[] results = this.Invoke("PickTrackableItem", new object[] {
                        SiteID,
                        ProductID,
                        TrackableItemID,
                        ConnectionID,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PickTrackableItemAsync(int SiteID, int ProductID, int TrackableItemID, int ConnectionID, string strDealerCode) {
            this.PickTrackableItemAsync(SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of PickTrackableItem; userState comes back in the completion event.
        /// </summary>
        public void PickTrackableItemAsync(int SiteID, int ProductID, int TrackableItemID, int ConnectionID, string strDealerCode, object userState) {
            // Delegate built once and kept for later calls.
            if ((this.PickTrackableItemOperationCompleted == null)) {
                this.PickTrackableItemOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPickTrackableItemOperationCompleted);
            }
            // Same five values in the same order as the blocking call.
            this.InvokeAsync("PickTrackableItem", new object[] {
                        SiteID,
                        ProductID,
                        TrackableItemID,
                        ConnectionID,
                        strDealerCode}, this.PickTrackableItemOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PickTrackableItemCompleted only when a handler is attached.
        /// </summary>
        private void OnPickTrackableItemOperationCompleted(object arg) {
            if ((this.PickTrackableItemCompletedEvent != null)) {
                // Unpacks the finished call's args for copying.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The subscriber must check Error before using the returned DataSet.
                this.PickTrackableItemCompletedEvent?.Invoke(this, new PickTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up trackable items by the two GRN identifiers plus the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForGRN", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForGRN(int iGRNID, int iGRNDetailID, string strDealerCode) {
            // Order is iGRNID, then iGRNDetailID, then strDealerCode; the two ints swapped would
            // compile but query the wrong rows.
            object[] results = this.Invoke("TrackableItemListForGRN", new object[] {
                        iGRNID,
                        iGRNDetailID,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableItemListForGRNAsync(int iGRNID, int iGRNDetailID, string strDealerCode) {
            this.TrackableItemListForGRNAsync(iGRNID, iGRNDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is echoed back so concurrent calls can be told apart.
        /// </summary>
        public void TrackableItemListForGRNAsync(int iGRNID, int iGRNDetailID, string strDealerCode, object userState) {
            // Delegate created on first asynchronous use.
            if ((this.TrackableItemListForGRNOperationCompleted == null)) {
                this.TrackableItemListForGRNOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForGRNOperationCompleted);
            }
            // Returns before the reply arrives; the stored callback receives the outcome later.
            this.InvokeAsync("TrackableItemListForGRN", new object[] {
                        iGRNID,
                        iGRNDetailID,
                        strDealerCode}, this.TrackableItemListForGRNOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback; it skips all work when no handler is attached.
        /// </summary>
        private void OnTrackableItemListForGRNOperationCompleted(object arg) {
            if ((this.TrackableItemListForGRNCompletedEvent != null)) {
                // InvokeCompletedEventArgs is the type InvokeAsync uses for its callback argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The four completion values are forwarded unchanged.
                this.TrackableItemListForGRNCompletedEvent?.Invoke(this, new TrackableItemListForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Five-argument form; the six-argument overload below shares this C# name but is a
        /// different web operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableNumberList(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string strDealerCode) {
            // Four location and status ints come before the dealer code, in signature order.
            object[] results = this.Invoke("TrackableNumberList", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableNumberListAsync(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string strDealerCode) {
            this.TrackableNumberListAsync(iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is returned in the completion event.
        /// </summary>
        public void TrackableNumberListAsync(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string strDealerCode, object userState) {
            // Delegate built once per instance.
            if ((this.TrackableNumberListOperationCompleted == null)) {
                this.TrackableNumberListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberListOperationCompleted);
            }
            // Sends the five values in signature order and returns immediately.
            this.InvokeAsync("TrackableNumberList", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        strDealerCode}, this.TrackableNumberListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableNumberListCompleted for the five-argument operation only; the
        /// six-argument overload has its own event.
        /// </summary>
        private void OnTrackableNumberListOperationCompleted(object arg) {
            if ((this.TrackableNumberListCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwarded unchanged to subscribers.
                this.TrackableNumberListCompletedEvent?.Invoke(this, new TrackableNumberListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName gives this overload its own name, TrackableNumberList1, which Invoke and
        /// InvokeAsync use to find it. Without it the two TrackableNumberList overloads could not
        /// both exist as web methods. On the wire it uses the TrackableItemListForEdit action and
        /// request element, a TrackableItemListForEditResponse reply and a
        /// TrackableItemListForEditResult return element, so the server runs a different operation
        /// from the five-argument form.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableNumberList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForEdit", RequestElementName="TrackableItemListForEdit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListForEditResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListForEditResult")]
        public System.Data.DataSet TrackableNumberList(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, int TrackableItemID, string strDealerCode) {
            // The string is the MessageName, not the C# name. Passing TrackableNumberList here
            // would select the five-argument overload and mismatch the six values.
            object[] results = this.Invoke("TrackableNumberList1", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        TrackableItemID,
                        strDealerCode});
            // Returns the TrackableItemListForEditResult element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Named with the 1 suffix after the message name so that each overload keeps its own async
        /// methods and completion event.
        /// </summary>
        public void TrackableNumberList1Async(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, int TrackableItemID, string strDealerCode) {
            this.TrackableNumberList1Async(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableItemID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState comes back in TrackableNumberList1Completed.
        /// </summary>
        public void TrackableNumberList1Async(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, int TrackableItemID, string strDealerCode, object userState) {
            // Uses its own callback field, separate from the five-argument overload's.
            if ((this.TrackableNumberList1OperationCompleted == null)) {
                this.TrackableNumberList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberList1OperationCompleted);
            }
            // Six values in signature order, with TrackableItemID before the dealer code.
            this.InvokeAsync("TrackableNumberList1", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        TrackableItemID,
                        strDealerCode}, this.TrackableNumberList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for the six-argument overload.
        /// </summary>
        private void OnTrackableNumberList1OperationCompleted(object arg) {
            if ((this.TrackableNumberList1CompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event specific to this overload, so handlers of the five-argument
                // form are not called.
                this.TrackableNumberList1CompletedEvent?.Invoke(this, new TrackableNumberList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up by a trackable number string and a format ID, alongside the same location and
        /// status filters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberListForNo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableNumberListForNo(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string TrackableNo, int TrackableFormatID, string strDealerCode) {
            // Seven values; TrackableNo must come before TrackableFormatID to match the signature.
            object[] results = this.Invoke("TrackableNumberListForNo", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        TrackableNo,
                        TrackableFormatID,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableNumberListForNoAsync(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string TrackableNo, int TrackableFormatID, string strDealerCode) {
            this.TrackableNumberListForNoAsync(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is echoed back in the completion event.
        /// </summary>
        public void TrackableNumberListForNoAsync(int iSiteID, int iLocationID, int iProductID, int iItemStatusID, string TrackableNo, int TrackableFormatID, string strDealerCode, object userState) {
            // Delegate created once and reused.
            if ((this.TrackableNumberListForNoOperationCompleted == null)) {
                this.TrackableNumberListForNoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberListForNoOperationCompleted);
            }
            // Same seven values in the same order as the blocking call.
            this.InvokeAsync("TrackableNumberListForNo", new object[] {
                        iSiteID,
                        iLocationID,
                        iProductID,
                        iItemStatusID,
                        TrackableNo,
                        TrackableFormatID,
                        strDealerCode}, this.TrackableNumberListForNoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableNumberListForNoCompleted only when a handler is attached.
        /// </summary>
        private void OnTrackableNumberListForNoOperationCompleted(object arg) {
            if ((this.TrackableNumberListForNoCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The subscriber must check Error and Cancelled before reading the DataSet.
                this.TrackableNumberListForNoCompletedEvent?.Invoke(this, new TrackableNumberListForNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Loads a single trackable number record by its ID, returned as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListTrackableNumberforEdit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListTrackableNumberforEdit(int iTrackableNoID, string strDealerCode) {
            // The two values go in signature order.
            object[] results = this.Invoke("ListTrackableNumberforEdit", new object[] {
                        iTrackableNoID,
                        strDealerCode});
            // The cast yields the DataSet built from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void ListTrackableNumberforEditAsync(int iTrackableNoID, string strDealerCode) {
            this.ListTrackableNumberforEditAsync(iTrackableNoID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState identifies this request in the completion event.
        /// </summary>
        public void ListTrackableNumberforEditAsync(int iTrackableNoID, string strDealerCode, object userState) {
            // Delegate created on first use.
            if ((this.ListTrackableNumberforEditOperationCompleted == null)) {
                this.ListTrackableNumberforEditOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListTrackableNumberforEditOperationCompleted);
            }
            // Returns before the reply arrives.
            this.InvokeAsync("ListTrackableNumberforEdit", new object[] {
                        iTrackableNoID,
                        strDealerCode}, this.ListTrackableNumberforEditOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback; it drops the result when there are no subscribers.
        /// </summary>
        private void OnListTrackableNumberforEditOperationCompleted(object arg) {
            if ((this.ListTrackableNumberforEditCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Values forwarded unchanged.
                this.ListTrackableNumberforEditCompletedEvent?.Invoke(this, new ListTrackableNumberforEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet of edits and gets back only a bool.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberEdit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool TrackableNumberEdit(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is written with its schema and rows inside the request element.
            object[] results = this.Invoke("TrackableNumberEdit", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the reply's bool; no detail beyond true or false comes back.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableNumberEditAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.TrackableNumberEditAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is echoed back with the bool result.
        /// </summary>
        public void TrackableNumberEditAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Delegate built once per instance.
            if ((this.TrackableNumberEditOperationCompleted == null)) {
                this.TrackableNumberEditOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberEditOperationCompleted);
            }
            // Returns immediately; the bool arrives in the completion event.
            this.InvokeAsync("TrackableNumberEdit", new object[] {
                        dsChanges,
                        strDealerCode}, this.TrackableNumberEditOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableNumberEditCompleted when a handler is attached.
        /// </summary>
        private void OnTrackableNumberEditOperationCompleted(object arg) {
            if ((this.TrackableNumberEditCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A faulted call reports through Error here rather than through a false result.
                this.TrackableNumberEditCompletedEvent?.Invoke(this, new TrackableNumberEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Updates one trackable number from plain values rather than from a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool TrackableNumberUpdate(int tItemid, int tFormatID, string tNo, int tUserID, string strDealerCode) {
            // Order is tItemid, tFormatID, tNo, tUserID, strDealerCode; the three ints can be
            // swapped without a compile error.
            object[] results = this.Invoke("TrackableNumberUpdate", new object[] {
                        tItemid,
                        tFormatID,
                        tNo,
                        tUserID,
                        strDealerCode});
            // Unboxes the reply's bool.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void TrackableNumberUpdateAsync(int tItemid, int tFormatID, string tNo, int tUserID, string strDealerCode) {
            this.TrackableNumberUpdateAsync(tItemid, tFormatID, tNo, tUserID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState comes back in the completion event.
        /// </summary>
        public void TrackableNumberUpdateAsync(int tItemid, int tFormatID, string tNo, int tUserID, string strDealerCode, object userState) {
            // Delegate created once and reused.
            if ((this.TrackableNumberUpdateOperationCompleted == null)) {
                this.TrackableNumberUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberUpdateOperationCompleted);
            }
            // Same five values in the same order as the blocking call.
            this.InvokeAsync("TrackableNumberUpdate", new object[] {
                        tItemid,
                        tFormatID,
                        tNo,
                        tUserID,
                        strDealerCode}, this.TrackableNumberUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for TrackableNumberUpdate.
        /// </summary>
        private void OnTrackableNumberUpdateOperationCompleted(object arg) {
            if ((this.TrackableNumberUpdateCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are forwarded unchanged.
                this.TrackableNumberUpdateCompletedEvent?.Invoke(this, new TrackableNumberUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Checks a number and format pair and returns the outcome as a DataSet, not as a flag.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckTrackableNumber", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CheckTrackableNumber(string TrackableNo, int TrackableFormatID, string strDealerCode) {
            // Order is TrackableNo, TrackableFormatID, strDealerCode.
            object[] results = this.Invoke("CheckTrackableNumber", new object[] {
                        TrackableNo,
                        TrackableFormatID,
                        strDealerCode});
            // Returns the reply's first element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void CheckTrackableNumberAsync(string TrackableNo, int TrackableFormatID, string strDealerCode) {
            this.CheckTrackableNumberAsync(TrackableNo, TrackableFormatID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is echoed back in the completion event.
        /// </summary>
        public void CheckTrackableNumberAsync(string TrackableNo, int TrackableFormatID, string strDealerCode, object userState) {
            // Delegate created on first asynchronous use.
            if ((this.CheckTrackableNumberOperationCompleted == null)) {
                this.CheckTrackableNumberOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckTrackableNumberOperationCompleted);
            }
            // Returns before the reply arrives.
            this.InvokeAsync("CheckTrackableNumber", new object[] {
                        TrackableNo,
                        TrackableFormatID,
                        strDealerCode}, this.CheckTrackableNumberOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CheckTrackableNumberCompleted only when a handler is attached.
        /// </summary>
        private void OnCheckTrackableNumberOperationCompleted(object arg) {
            if ((this.CheckTrackableNumberCompletedEvent != null)) {
                // Unpacks the finished call's args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The subscriber must check Error before reading the DataSet.
                this.CheckTrackableNumberCompletedEvent?.Invoke(this, new CheckTrackableNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Despite the name, the reply is a string rather than a bool.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsTrackableNumberExist", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string IsTrackableNumberExist(string sTrackableNumber, string strDealerCode) {
            // Two values: the number to look up, then the dealer code.
            object[] results = this.Invoke("IsTrackableNumberExist", new object[] {
                        sTrackableNumber,
                        strDealerCode});
            // The reply text is returned as is; interpreting it is left to the caller.
            return ((string)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void IsTrackableNumberExistAsync(string sTrackableNumber, string strDealerCode) {
            this.IsTrackableNumberExistAsync(sTrackableNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// userState is handed back when the call completes.
        /// </summary>
        public void IsTrackableNumberExistAsync(string sTrackableNumber, string strDealerCode, object userState) {
            // Delegate created once and kept in the field for reuse.
            if ((this.IsTrackableNumberExistOperationCompleted == null)) {
                this.IsTrackableNumberExistOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIsTrackableNumberExistOperationCompleted);
            }
            // Starts the request and returns at once; the callback stored in the field receives
            // the outcome when the reply arrives.
            this.InvokeAsync("IsTrackableNumberExist", new object[] {
                        sTrackableNumber,
                        strDealerCode}, this.IsTrackableNumberExistOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
