/*
 * Client-side SOAP calls to a remote service for despatch lists, despatch loading and lookups,
 * sale order data, customer delivery methods with label printers, customer mandatory-field updates
 * and company channel targets. Each operation has a blocking form, which calls Invoke and unpacks
 * the returned object array. Most also have an event-based form: it creates a completion callback
 * once, starts InvokeAsync, and later raises that operation's Completed event with the results,
 * error, cancellation flag and user state. The methods share the per-operation callback fields,
 * the Completed events and the cCalritroAuthenticationValue header member. That header member must
 * be set before any call marked with the header attribute, and handlers must be subscribed before
 * an async call starts.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Convenience overload that passes a null userState, so callers who do not need to match
        /// completions to requests can start the call without one.
        /// </summary>
        public void DespatchListBySaleOrderIDAsync(int SaleOrderID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchListBySaleOrderIDAsync(SaleOrderID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call on a background request and returns at once; the result arrives only
        /// through the DespatchListBySaleOrderIDCompleted event.
        /// </summary>
        public void DespatchListBySaleOrderIDAsync(int SaleOrderID, int TypeOfDespatch, string strDealerCode, object userState) {
            // The callback delegate is built on the first async call and stored in the field, so
            // every later call on this instance reuses the same delegate instead of allocating a
            // new one.
            if ((this.DespatchListBySaleOrderIDOperationCompleted == null)) {
                this.DespatchListBySaleOrderIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchListBySaleOrderIDOperationCompleted);
            }
            // The operation name must match a method on this class that carries the SOAP
            // attributes, because the framework reads the parameter order and header mapping from
            // that method; the argument array must follow that method's parameter order.
            this.InvokeAsync("DespatchListBySaleOrderID", new object[] {
                        SaleOrderID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchListBySaleOrderIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the request finishes and is posted back through the synchronization context
        /// that was current when InvokeAsync was called, so on a UI thread the event fires on that
        /// thread.
        /// </summary>
        private void OnDespatchListBySaleOrderIDOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped without notice, including any error, so a
            // handler must be attached before the async call starts if the result matters.
            if ((this.DespatchListBySaleOrderIDCompleted != null)) {
                // The framework always passes an InvokeCompletedEventArgs here, so the cast
                // carries the results array, error, cancellation flag and user state in one
                // object.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and cancellation are forwarded inside the event args rather than thrown,
                // so the handler must check them before it reads the results.
                this.DespatchListBySaleOrderIDCompleted(this, new DespatchListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SOAP action literal is split across two lines and joined at compile time; the joined
        /// text must stay exactly as the server expects, or the request will not be routed to the
        /// right operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchListBySaleOrderIDLockSaleOrderFo" +
            "rDespatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchListBySaleOrderIDLockSaleOrderForDespatch(int SaleOrderID, int TypeOfDespatch, int EmployeeID, bool IsLockOrReleale, ref string Description, string strDealerCode) {
            // Description goes out as an input value and also comes back as an output, because it
            // is a ref parameter in the wrapped message.
            object[] results = this.Invoke("DespatchListBySaleOrderIDLockSaleOrderForDespatch", new object[] {
                        SaleOrderID,
                        TypeOfDespatch,
                        EmployeeID,
                        IsLockOrReleale,
                        Description,
                        strDealerCode});
            // In the results array the return value comes first, then each ref or out parameter in
            // declaration order, so index 1 holds the Description the server sent back, and it
            // overwrites the caller's variable.
            Description = ((string)(results[1]));
            // A null element in the response passes through the cast as null, so callers should
            // not assume a DataSet object is always returned.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Description is taken by value here, so the async form cannot update the caller's
        /// variable; the value the server returns sits at index 1 of the results carried by the
        /// completion event args.
        /// </summary>
        public void DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(int SaleOrderID, int TypeOfDespatch, int EmployeeID, bool IsLockOrReleale, string Description, string strDealerCode) {
            this.DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(SaleOrderID, TypeOfDespatch, EmployeeID, IsLockOrReleale, Description, strDealerCode, null);
        }
        
        /// <summary>
        /// Each of the six arguments maps by position onto the blocking method's parameters,
        /// including Description, which is sent as its input value.
        /// </summary>
        public void DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(int SaleOrderID, int TypeOfDespatch, int EmployeeID, bool IsLockOrReleale, string Description, string strDealerCode, object userState) {
            // Same lazy one-time creation of the callback delegate as the other async operations,
            // kept in a field specific to this operation so completions of different operations
            // never mix.
            if ((this.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted == null)) {
                this.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted);
            }
            // The name string selects the blocking method whose attributes define the message; a
            // mismatch with that method name makes the framework reject the call.
            this.InvokeAsync("DespatchListBySaleOrderIDLockSaleOrderForDespatch", new object[] {
                        SaleOrderID,
                        TypeOfDespatch,
                        EmployeeID,
                        IsLockOrReleale,
                        Description,
                        strDealerCode}, this.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for the lock or release call; it only forwards the outcome and does not touch
        /// Description or any state on the proxy.
        /// </summary>
        private void OnDespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted(object arg) {
            // Without a handler on DespatchLoadDataCompleted-style events the result of this lock
            // or release request is discarded, so callers that need the returned Description must
            // subscribe first.
            if ((this.DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The full results array is handed over, so both the DataSet at index 0 and the
                // returned Description at index 1 remain reachable from the event args.
                this.DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted(this, new DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call keyed by a despatch ID rather than a sale order ID; otherwise it follows
        /// the same request and response pattern as the other DataSet-returning operations.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchConnectionList(int DespatchID, int TypeOfDespatch, string strDealerCode) {
            // The three arguments are serialized in this order as child elements of the wrapped
            // request element.
            object[] results = this.Invoke("DespatchConnectionList", new object[] {
                        DespatchID,
                        TypeOfDespatch,
                        strDealerCode});
            // Only one value comes back, so the return value at index 0 is the whole result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload passing a null userState.
        /// </summary>
        public void DespatchConnectionListAsync(int DespatchID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchConnectionListAsync(DespatchID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <summary>
        /// Stores the completion callback once, then queues the request; the proxy instance must
        /// stay alive until the event fires.
        /// </summary>
        public void DespatchConnectionListAsync(int DespatchID, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchConnectionListOperationCompleted == null)) {
                this.DespatchConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchConnectionListOperationCompleted);
            }
            this.InvokeAsync("DespatchConnectionList", new object[] {
                        DespatchID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the generic completion into the operation-specific event args type before
        /// raising the event.
        /// </summary>
        private void OnDespatchConnectionListOperationCompleted(object arg) {
            if ((this.DespatchConnectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchConnectionListCompleted(this, new DespatchConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only a sale order ID and the dealer code; the server decides which despatches are
        /// related to that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchConnectionListBySaleOrderID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchConnectionListBySaleOrderID(int SaleOrderID, string strDealerCode) {
            // Two arguments, serialized in parameter order.
            object[] results = this.Invoke("DespatchConnectionListBySaleOrderID", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // The single result is the DataSet at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchConnectionListBySaleOrderIDAsync(int SaleOrderID, string strDealerCode) {
            this.DespatchConnectionListBySaleOrderIDAsync(SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy callback setup; the field for this operation is separate from the one used by
        /// DespatchConnectionList.
        /// </summary>
        public void DespatchConnectionListBySaleOrderIDAsync(int SaleOrderID, string strDealerCode, object userState) {
            if ((this.DespatchConnectionListBySaleOrderIDOperationCompleted == null)) {
                this.DespatchConnectionListBySaleOrderIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchConnectionListBySaleOrderIDOperationCompleted);
            }
            this.InvokeAsync("DespatchConnectionListBySaleOrderID", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.DespatchConnectionListBySaleOrderIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DespatchConnectionListBySaleOrderIDCompleted only when a handler is attached.
        /// </summary>
        private void OnDespatchConnectionListBySaleOrderIDOperationCompleted(object arg) {
            if ((this.DespatchConnectionListBySaleOrderIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchConnectionListBySaleOrderIDCompleted(this, new DespatchConnectionListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Shares its exact parameter list with DespatchLoadDataNew; the server runs a different
        /// operation because only the action and operation name strings differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchLoadData(int iDespatchID, int iSaleID, string strDealerCode) {
            // iDespatchID and iSaleID are both sent; which of them the server uses is decided on
            // the server side.
            object[] results = this.Invoke("DespatchLoadData", new object[] {
                        iDespatchID,
                        iSaleID,
                        strDealerCode});
            // Returns the deserialized DataSet, a new object built from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchLoadDataAsync(int iDespatchID, int iSaleID, string strDealerCode) {
            this.DespatchLoadDataAsync(iDespatchID, iSaleID, strDealerCode, null);
        }
        
        /// <summary>
        /// A caller switching between this and DespatchLoadDataNewAsync must also switch the event
        /// it listens to, since each has its own Completed event and callback field.
        /// </summary>
        public void DespatchLoadDataAsync(int iDespatchID, int iSaleID, string strDealerCode, object userState) {
            if ((this.DespatchLoadDataOperationCompleted == null)) {
                this.DespatchLoadDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchLoadDataOperationCompleted);
            }
            this.InvokeAsync("DespatchLoadData", new object[] {
                        iDespatchID,
                        iSaleID,
                        strDealerCode}, this.DespatchLoadDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to DespatchLoadDataCompleted.
        /// </summary>
        private void OnDespatchLoadDataOperationCompleted(object arg) {
            if ((this.DespatchLoadDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchLoadDataCompleted(this, new DespatchLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same inputs as DespatchLoadData but a distinct SOAP operation; swapping one for the
        /// other changes only which server routine runs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadDataNew", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchLoadDataNew(int iDespatchID, int iSaleID, string strDealerCode) {
            // The operation name here selects this method's metadata, not DespatchLoadData's, even
            // though the signatures match.
            object[] results = this.Invoke("DespatchLoadDataNew", new object[] {
                        iDespatchID,
                        iSaleID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchLoadDataNewAsync(int iDespatchID, int iSaleID, string strDealerCode) {
            this.DespatchLoadDataNewAsync(iDespatchID, iSaleID, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses its own callback field, so completions of DespatchLoadData and DespatchLoadDataNew
        /// never mix even when both are in flight.
        /// </summary>
        public void DespatchLoadDataNewAsync(int iDespatchID, int iSaleID, string strDealerCode, object userState) {
            if ((this.DespatchLoadDataNewOperationCompleted == null)) {
                this.DespatchLoadDataNewOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchLoadDataNewOperationCompleted);
            }
            this.InvokeAsync("DespatchLoadDataNew", new object[] {
                        iDespatchID,
                        iSaleID,
                        strDealerCode}, this.DespatchLoadDataNewOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DespatchLoadDataNewCompleted with the wrapped outcome.
        /// </summary>
        private void OnDespatchLoadDataNewOperationCompleted(object arg) {
            if ((this.DespatchLoadDataNewCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchLoadDataNewCompleted(this, new DespatchLoadDataNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches sale order data shaped for despatch work, given the order ID and dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForDespatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDataListForDespatch(int SaleOrderID, string strDealerCode) {
            // Two arguments, in parameter order.
            object[] results = this.Invoke("SaleOrderDataListForDespatch", new object[] {
                        SaleOrderID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderDataListForDespatchAsync(int SaleOrderID, string strDealerCode) {
            this.SaleOrderDataListForDespatchAsync(SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazy callback creation, then a queued request carrying the caller's userState.
        /// </summary>
        public void SaleOrderDataListForDespatchAsync(int SaleOrderID, string strDealerCode, object userState) {
            if ((this.SaleOrderDataListForDespatchOperationCompleted == null)) {
                this.SaleOrderDataListForDespatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataListForDespatchOperationCompleted);
            }
            this.InvokeAsync("SaleOrderDataListForDespatch", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.SaleOrderDataListForDespatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to SaleOrderDataListForDespatchCompleted.
        /// </summary>
        private void OnSaleOrderDataListForDespatchOperationCompleted(object arg) {
            if ((this.SaleOrderDataListForDespatchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataListForDespatchCompleted(this, new SaleOrderDataListForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Adds a SOAP header whose value is read from the proxy member named
        /// cCalritroAuthenticationValue at call time, so that member must be set before this call
        /// for the header content to reach the server.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadLookups", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DespatchLoadLookups(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, string strDealerCode) {
            // dsSaleLocal is serialized in full into the request, so a large local DataSet
            // enlarges every call.
            object[] results = this.Invoke("DespatchLoadLookups", new object[] {
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        strDealerCode});
            // Casts the first result to a byte array; the bytes are returned as received, with no
            // decoding of their content here.
            return ((byte[])(results[0]));
        }
        
        public void DespatchLoadLookupsAsync(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, string strDealerCode) {
            this.DespatchLoadLookupsAsync(blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// The async form also sends the authentication header, because the framework reads the
        /// header mapping from the blocking method's attributes through the operation name.
        /// </summary>
        public void DespatchLoadLookupsAsync(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, string strDealerCode, object userState) {
            if ((this.DespatchLoadLookupsOperationCompleted == null)) {
                this.DespatchLoadLookupsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchLoadLookupsOperationCompleted);
            }
            this.InvokeAsync("DespatchLoadLookups", new object[] {
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        strDealerCode}, this.DespatchLoadLookupsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to DespatchLoadLookupsCompleted.
        /// </summary>
        private void OnDespatchLoadLookupsOperationCompleted(object arg) {
            if ((this.DespatchLoadLookupsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchLoadLookupsCompleted(this, new DespatchLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The order of the two attributes has no effect; the SOAP method attribute and the header
        /// attribute are applied independently.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadLookupsInventoryListBySaleOrde" +
            "rIDGetNextReference", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public object[] DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int SiteID, int iFulfillmentSiteID, int WorkStationID, int ObjectTypeID, string strDealerCode) {
            // Ten arguments, in the exact parameter order of this method; reordering them here
            // would send values under the wrong element names.
            object[] results = this.Invoke("DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", new object[] {
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        SiteID,
                        iFulfillmentSiteID,
                        WorkStationID,
                        ObjectTypeID,
                        strDealerCode});
            // The response is an untyped object array, so callers must cast each element to the
            // type the server placed at that position.
            return ((object[])(results[0]));
        }
        
        public void DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int SiteID, int iFulfillmentSiteID, int WorkStationID, int ObjectTypeID, string strDealerCode) {
            this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, SiteID, iFulfillmentSiteID, WorkStationID, ObjectTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates the callback for this operation and queues the ten-argument request.
        /// </summary>
        public void DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int SiteID, int iFulfillmentSiteID, int WorkStationID, int ObjectTypeID, string strDealerCode, object userState) {
            if ((this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted == null)) {
                this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted);
            }
            this.InvokeAsync("DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", new object[] {
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        SiteID,
                        iFulfillmentSiteID,
                        WorkStationID,
                        ObjectTypeID,
                        strDealerCode}, this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to
        /// DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted.
        /// </summary>
        private void OnDespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted(object arg) {
            if ((this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted(this, new DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends the authentication header and returns several results packed into one object
        /// array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllDeliveryMethodWithLabelPri" +
            "nterList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public object[] CustomerListAllDeliveryMethodWithLabelPrinterList(int CustomerID, int DeliveryMethodID, int WorkStationID, string strDealerCode) {
            // Four arguments, serialized in parameter order.
            object[] results = this.Invoke("CustomerListAllDeliveryMethodWithLabelPrinterList", new object[] {
                        CustomerID,
                        DeliveryMethodID,
                        WorkStationID,
                        strDealerCode});
            // As with the other object-array operations, the element types are not checked here; a
            // wrong cast shows up only in the caller.
            return ((object[])(results[0]));
        }
        
        public void CustomerListAllDeliveryMethodWithLabelPrinterListAsync(int CustomerID, int DeliveryMethodID, int WorkStationID, string strDealerCode) {
            this.CustomerListAllDeliveryMethodWithLabelPrinterListAsync(CustomerID, DeliveryMethodID, WorkStationID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy callback pattern, with a field specific to this operation.
        /// </summary>
        public void CustomerListAllDeliveryMethodWithLabelPrinterListAsync(int CustomerID, int DeliveryMethodID, int WorkStationID, string strDealerCode, object userState) {
            if ((this.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted == null)) {
                this.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted);
            }
            this.InvokeAsync("CustomerListAllDeliveryMethodWithLabelPrinterList", new object[] {
                        CustomerID,
                        DeliveryMethodID,
                        WorkStationID,
                        strDealerCode}, this.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to CustomerListAllDeliveryMethodWithLabelPrinterListCompleted.
        /// </summary>
        private void OnCustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted(object arg) {
            if ((this.CustomerListAllDeliveryMethodWithLabelPrinterListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerListAllDeliveryMethodWithLabelPrinterListCompleted(this, new CustomerListAllDeliveryMethodWithLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike most operations here, the dealer code comes first in the parameter list; callers
        /// must keep that order, because arguments are matched by position.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchLookupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleDespatchLookupList(string strDealerCode, int WorkStationID) {
            // Two arguments, dealer code first, then WorkStationID.
            object[] results = this.Invoke("SaleDespatchLookupList", new object[] {
                        strDealerCode,
                        WorkStationID});
            // Returns raw bytes decoded from base64; their meaning is up to the caller.
            return ((byte[])(results[0]));
        }
        
        public void SaleDespatchLookupListAsync(string strDealerCode, int WorkStationID) {
            this.SaleDespatchLookupListAsync(strDealerCode, WorkStationID, null);
        }
        
        /// <summary>
        /// Queues the request after ensuring the callback field is set.
        /// </summary>
        public void SaleDespatchLookupListAsync(string strDealerCode, int WorkStationID, object userState) {
            if ((this.SaleDespatchLookupListOperationCompleted == null)) {
                this.SaleDespatchLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchLookupListOperationCompleted);
            }
            this.InvokeAsync("SaleDespatchLookupList", new object[] {
                        strDealerCode,
                        WorkStationID}, this.SaleDespatchLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to SaleDespatchLookupListCompleted.
        /// </summary>
        private void OnSaleDespatchLookupListOperationCompleted(object arg) {
            if ((this.SaleDespatchLookupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDespatchLookupListCompleted(this, new SaleDespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// One authenticated request that sends the inputs of the lookup-list, data-load and
        /// lookup-loading steps together and receives one binary result.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchLookupLoadDataNewLoadLookups", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleDespatchLookupLoadDataNewLoadLookups(string strDealerCode, int WorkStationID, bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int iDespatchID) {
            // Eight arguments in this exact order, starting with the dealer code and ending with
            // iDespatchID.
            object[] results = this.Invoke("SaleDespatchLookupLoadDataNewLoadLookups", new object[] {
                        strDealerCode,
                        WorkStationID,
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        iDespatchID});
            // Casts the first result to a byte array; any structure inside it is left for the
            // caller to unpack.
            return ((byte[])(results[0]));
        }
        
        public void SaleDespatchLookupLoadDataNewLoadLookupsAsync(string strDealerCode, int WorkStationID, bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int iDespatchID) {
            this.SaleDespatchLookupLoadDataNewLoadLookupsAsync(strDealerCode, WorkStationID, blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, iDespatchID, null);
        }
        
        /// <summary>
        /// Lazy callback creation, then a queued eight-argument request.
        /// </summary>
        public void SaleDespatchLookupLoadDataNewLoadLookupsAsync(string strDealerCode, int WorkStationID, bool blInitial, int iSaleID, System.Data.DataSet dsSaleLocal, string sFilter, int iStockSiteID, int iDespatchID, object userState) {
            if ((this.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted == null)) {
                this.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted);
            }
            this.InvokeAsync("SaleDespatchLookupLoadDataNewLoadLookups", new object[] {
                        strDealerCode,
                        WorkStationID,
                        blInitial,
                        iSaleID,
                        dsSaleLocal,
                        sFilter,
                        iStockSiteID,
                        iDespatchID}, this.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to SaleDespatchLookupLoadDataNewLoadLookupsCompleted.
        /// </summary>
        private void OnSaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted(object arg) {
            if ((this.SaleDespatchLookupLoadDataNewLoadLookupsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDespatchLookupLoadDataNewLoadLookupsCompleted(this, new SaleDespatchLookupLoadDataNewLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet of changes and receives a DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerMandatoryFieldUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerMandatoryFieldUpdate(System.Data.DataSet DSChanges, string strDealerCode) {
            // The changes DataSet is serialized into the request; the caller's DataSet object
            // itself is not modified by the call.
            object[] results = this.Invoke("CustomerMandatoryFieldUpdate", new object[] {
                        DSChanges,
                        strDealerCode});
            // The returned DataSet is a new object built from the response and is not merged into
            // DSChanges, so callers who need the server's version must use this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerMandatoryFieldUpdateAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            this.CustomerMandatoryFieldUpdateAsync(DSChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy callback pattern, with its own field.
        /// </summary>
        public void CustomerMandatoryFieldUpdateAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            if ((this.CustomerMandatoryFieldUpdateOperationCompleted == null)) {
                this.CustomerMandatoryFieldUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerMandatoryFieldUpdateOperationCompleted);
            }
            this.InvokeAsync("CustomerMandatoryFieldUpdate", new object[] {
                        DSChanges,
                        strDealerCode}, this.CustomerMandatoryFieldUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to CustomerMandatoryFieldUpdateCompleted.
        /// </summary>
        private void OnCustomerMandatoryFieldUpdateOperationCompleted(object arg) {
            if ((this.CustomerMandatoryFieldUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerMandatoryFieldUpdateCompleted(this, new CustomerMandatoryFieldUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches targets for one channel and one year, both passed as plain integers with no
        /// range check on the client.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyChannelTargetList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyChannelTargetList(int iChannelID, int iYear, string strDealerCode) {
            // Three arguments, in parameter order.
            object[] results = this.Invoke("CompanyChannelTargetList", new object[] {
                        iChannelID,
                        iYear,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CompanyChannelTargetListAsync(int iChannelID, int iYear, string strDealerCode) {
            this.CompanyChannelTargetListAsync(iChannelID, iYear, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates the callback, then queues the request.
        /// </summary>
        public void CompanyChannelTargetListAsync(int iChannelID, int iYear, string strDealerCode, object userState) {
            if ((this.CompanyChannelTargetListOperationCompleted == null)) {
                this.CompanyChannelTargetListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyChannelTargetListOperationCompleted);
            }
            this.InvokeAsync("CompanyChannelTargetList", new object[] {
                        iChannelID,
                        iYear,
                        strDealerCode}, this.CompanyChannelTargetListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to CompanyChannelTargetListCompleted.
        /// </summary>
        private void OnCompanyChannelTargetListOperationCompleted(object arg) {
            if ((this.CompanyChannelTargetListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CompanyChannelTargetListCompleted(this, new CompanyChannelTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet of targets to be saved and returns the DataSet the server sends back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyChannelTargetSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyChannelTargetSave(System.Data.DataSet dsCompanyChannelTarget, string strDealerCode) {
            // The whole DataSet is serialized into the request, including any rows the caller has
            // not changed.
            object[] results = this.Invoke("CompanyChannelTargetSave", new object[] {
                        dsCompanyChannelTarget,
                        strDealerCode});
            // The result is a separate DataSet from the one passed in; callers wanting
            // server-assigned values must read them from this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the fuller overload, which starts the save in the background;
        /// the outcome is reported through the save operation's completion event.
        /// </summary>
        public void CompanyChannelTargetSaveAsync(System.Data.DataSet dsCompanyChannelTarget, string strDealerCode) {
            this.CompanyChannelTargetSaveAsync(dsCompanyChannelTarget, strDealerCode, null);
        }
    }
}

#pragma warning restore 1591
