/*
 * Client calls to a remote SOAP service that lists trackable items filtered by site, location,
 * product, status and various order or connection keys, checks product availability, and saves a
 * trackable item dataset; every blocking method passes a dealer code as its last argument. Most
 * operations appear three ways: a blocking method that hands a boxed argument array to the base
 * class Invoke and casts the first returned element; a short async overload that forwards a null
 * user state; and a full async overload that lazily creates a SendOrPostCallback field and starts
 * InvokeAsync. When an async call ends, the base class posts that callback, which wraps the
 * untyped InvokeCompletedEventArgs in an operation-specific event-args type and raises the
 * matching Completed event if it has subscribers. Overloads that share a C# name are told apart by
 * their MessageName strings, which also name their async members.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion callback for the PINTrackableItemList async call. The base class posts it
        /// through the AsyncOperation created when the call started, so in a UI application
        /// subscribers run on the thread that made the call.
        /// </summary>
        private void OnPINTrackableItemListOperationCompleted(object arg) {
            // With no subscriber, the result, any error and the cancelled flag are all dropped, so
            // an async call started before a handler is attached ends without any visible effect.
            if ((this.PINTrackableItemListCompleted != null)) {
                // InvokeAsync passes this callback an InvokeCompletedEventArgs. Its Results array
                // holds the decoded return values when Error is null.
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged. This
                // handler does not look at Error, so subscribers must check it before reading the
                // result.
                this.PINTrackableItemListCompleted(this, new PINTrackableItemListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call for TrackableItemListForSiteDispatch. The attribute fixes the SOAPAction
        /// and the literal, wrapped document style, so the request body is one element named after
        /// the operation, with one child per parameter. Parameter names become the child element
        /// names, so renaming a parameter changes the message the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForSiteDispatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForSiteDispatch(int SiteID, int LocationID, int ProductID, int ItemStatusID, int mintStockTransferID, string strDealerCode) {
            // Arguments are boxed into an array whose order must match this method's parameter
            // list, because the base class serializes them by position against the metadata it
            // finds under this name. A SOAP fault or transport error reaches the caller as an
            // exception thrown from Invoke, not as a null result.
            object[] results = this.Invoke("TrackableItemListForSiteDispatch", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        mintStockTransferID,
                        strDealerCode});
            // Only the first element is read, because a wrapped response with one return value
            // decodes to a single-item array. If the reply carries no dataset, the cast lets null
            // through to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state. A call started this way cannot be matched to its Completed
        /// event when several calls of this operation are in flight at once.
        /// </summary>
        public void TrackableItemListForSiteDispatchAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int mintStockTransferID, string strDealerCode) {
            this.TrackableItemListForSiteDispatchAsync(SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call without blocking. The userState comes back unchanged in the completed
        /// event args, so a caller running several calls of this operation at once can pair each
        /// result with its request.
        /// </summary>
        public void TrackableItemListForSiteDispatchAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int mintStockTransferID, string strDealerCode, object userState) {
            // The delegate is built on first use and kept in a field, so every later async call of
            // this operation on the same instance reuses it.
            if ((this.TrackableItemListForSiteDispatchOperationCompleted == null)) {
                this.TrackableItemListForSiteDispatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForSiteDispatchOperationCompleted);
            }
            // Same positional argument order as the blocking method. InvokeAsync returns at once,
            // and the outcome arrives later through the callback passed here.
            this.InvokeAsync("TrackableItemListForSiteDispatch", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        mintStockTransferID,
                        strDealerCode}, this.TrackableItemListForSiteDispatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the untyped completion into TrackableItemListForSiteDispatchCompletedEventArgs,
        /// which carries the DataSet result along with the error and cancel state.
        /// </summary>
        private void OnTrackableItemListForSiteDispatchOperationCompleted(object arg) {
            // Checked before building the typed args, so no allocation happens when nobody
            // listens.
            if ((this.TrackableItemListForSiteDispatchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemListForSiteDispatchCompleted(this, new TrackableItemListForSiteDispatchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// ListWithNumber takes a TrackableItemID in first position where the site-based lists take
        /// a SiteID; the remaining filters and the dealer code follow in the order shown.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListWithNumber", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListWithNumber(int TrackableItemID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            // Five arguments, in the same order as the parameter list; the base class maps them to
            // the request elements by position.
            object[] results = this.Invoke("ListWithNumber", new object[] {
                        TrackableItemID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode});
            // A null reply passes through as a null DataSet, so callers should test for it before
            // reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Short form that supplies a null user state.
        /// </summary>
        public void ListWithNumberAsync(int TrackableItemID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            this.ListWithNumberAsync(TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// The full async form. The user state is the only way to match this call to its Completed
        /// event.
        /// </summary>
        public void ListWithNumberAsync(int TrackableItemID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode, object userState) {
            // Lazy, one-time creation of the callback shared by every ListWithNumber async call on
            // this instance.
            if ((this.ListWithNumberOperationCompleted == null)) {
                this.ListWithNumberOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListWithNumberOperationCompleted);
            }
            // Argument order matches the blocking method. This call starts the request and
            // returns.
            this.InvokeAsync("ListWithNumber", new object[] {
                        TrackableItemID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode}, this.ListWithNumberOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListWithNumberCompleted with typed args built from the raw completion.
        /// </summary>
        private void OnListWithNumberOperationCompleted(object arg) {
            if ((this.ListWithNumberCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed through; when Error is set, a subscriber must not
                // trust the result.
                this.ListWithNumberCompleted(this, new ListWithNumberCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemListForConnection takes a ConnectionID in fifth position, where the
        /// site-dispatch call takes a stock transfer key; both pass the dealer code last.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForConnection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForConnection(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ConnectionID, string strDealerCode) {
            // Six boxed arguments. Their position, not their value, decides which request element
            // each one fills.
            object[] results = this.Invoke("TrackableItemListForConnection", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        ConnectionID,
                        strDealerCode});
            // Returns the dataset from the single wrapped return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state to the full overload.
        /// </summary>
        public void TrackableItemListForConnectionAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ConnectionID, string strDealerCode) {
            this.TrackableItemListForConnectionAsync(SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking counterpart to the method above. Its userState is echoed back in the
        /// Completed event.
        /// </summary>
        public void TrackableItemListForConnectionAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ConnectionID, string strDealerCode, object userState) {
            // Created once, then reused by each later call on this instance.
            if ((this.TrackableItemListForConnectionOperationCompleted == null)) {
                this.TrackableItemListForConnectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForConnectionOperationCompleted);
            }
            // Starts the request; completion is reported through the stored callback.
            this.InvokeAsync("TrackableItemListForConnection", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        ConnectionID,
                        strDealerCode}, this.TrackableItemListForConnectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Maps the raw completion to TrackableItemListForConnectionCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnTrackableItemListForConnectionOperationCompleted(object arg) {
            if ((this.TrackableItemListForConnectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemListForConnectionCompleted(this, new TrackableItemListForConnectionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// One of four overloads sharing the C# name TrackableItemList. MessageName
        /// TrackableItemList1 gives this one its own identity for Invoke and for its async members.
        /// RequestElementName and the return XmlElement attribute make the wire body read
        /// TrackableItemListBySaleOrder and TrackableItemListBySaleOrderResult. All three strings
        /// must stay in step with the server.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableItemList1")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrder", RequestElementName="TrackableItemListBySaleOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListBySaleOrderResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemList(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string strDealerCode) {
            // The string handed to Invoke is the MessageName, not the C# method name. It is the
            // key the base class uses to find this overload's metadata among the overloads that
            // share the C# name.
            object[] results = this.Invoke("TrackableItemList1", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        strDealerCode});
            // Reads the value carried in the TrackableItemListBySaleOrderResult element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The async members carry the suffix 1 so that their event and callback field stay
        /// separate from those of the other TrackableItemList overloads.
        /// </summary>
        public void TrackableItemList1Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string strDealerCode) {
            this.TrackableItemList1Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async form for the sale-order overload. The user state passes through to
        /// TrackableItemList1Completed.
        /// </summary>
        public void TrackableItemList1Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string strDealerCode, object userState) {
            // Lazily creates the callback owned only by this overload's async calls.
            if ((this.TrackableItemList1OperationCompleted == null)) {
                this.TrackableItemList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemList1OperationCompleted);
            }
            // Uses the same MessageName key as the blocking call, so both paths reach the same
            // server operation.
            this.InvokeAsync("TrackableItemList1", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        strDealerCode}, this.TrackableItemList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemList1Completed. Handlers attached to the other TrackableItemList
        /// events are not called for this overload.
        /// </summary>
        private void OnTrackableItemList1OperationCompleted(object arg) {
            if ((this.TrackableItemList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemList1Completed(this, new TrackableItemList1CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload TrackableItemList2 adds TrackableItemId and the sScanText string after the
        /// sale-order key. On the wire it is TrackableItemListBySaleOrderForDespatch, with its
        /// result in TrackableItemListBySaleOrderForDespatchResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableItemList2")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderForDespatchResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrderForDespatch", RequestElementName="TrackableItemListBySaleOrderForDespatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListBySaleOrderForDespatchResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemList(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode) {
            // Eight boxed arguments. The two extra ones sit between SaleOrderID and the dealer
            // code, matching the parameter list.
            object[] results = this.Invoke("TrackableItemList2", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        TrackableItemId,
                        sScanText,
                        strDealerCode});
            // Returns the dispatch-variant dataset from the wrapped result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null user state variant for TrackableItemList2.
        /// </summary>
        public void TrackableItemList2Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode) {
            this.TrackableItemList2Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts TrackableItemList2 without blocking. The userState is echoed in
        /// TrackableItemList2Completed.
        /// </summary>
        public void TrackableItemList2Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode, object userState) {
            // One callback per instance for this overload, built on first use.
            if ((this.TrackableItemList2OperationCompleted == null)) {
                this.TrackableItemList2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemList2OperationCompleted);
            }
            // The argument order is the same as in the blocking TrackableItemList2 call.
            this.InvokeAsync("TrackableItemList2", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        TrackableItemId,
                        sScanText,
                        strDealerCode}, this.TrackableItemList2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Translates the completion into TrackableItemList2CompletedEventArgs.
        /// </summary>
        private void OnTrackableItemList2OperationCompleted(object arg) {
            if ((this.TrackableItemList2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemList2Completed(this, new TrackableItemList2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemListLargeStock has the same eight parameters as TrackableItemList2 but its
        /// own SOAPAction and request element. Switching between the two changes which server
        /// operation runs, while every argument stays the same.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListLargeStock", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListLargeStock(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode) {
            // Arguments are packed in the same order as TrackableItemList2, so a caller can move
            // between the two calls without reordering anything.
            object[] results = this.Invoke("TrackableItemListLargeStock", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        TrackableItemId,
                        sScanText,
                        strDealerCode});
            // The dataset comes from the first and only decoded return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload with no user state.
        /// </summary>
        public void TrackableItemListLargeStockAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode) {
            this.TrackableItemListLargeStockAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the large-stock list; the user state returns in the Completed event.
        /// </summary>
        public void TrackableItemListLargeStockAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, int TrackableItemId, string sScanText, string strDealerCode, object userState) {
            // Creates the large-stock callback once and keeps it for later calls.
            if ((this.TrackableItemListLargeStockOperationCompleted == null)) {
                this.TrackableItemListLargeStockOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListLargeStockOperationCompleted);
            }
            // Starts the request; the outcome comes back through the stored callback.
            this.InvokeAsync("TrackableItemListLargeStock", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        TrackableItemId,
                        sScanText,
                        strDealerCode}, this.TrackableItemListLargeStockOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemListLargeStockCompleted with the typed result, error and cancel
        /// state.
        /// </summary>
        private void OnTrackableItemListLargeStockOperationCompleted(object arg) {
            if ((this.TrackableItemListLargeStockCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemListLargeStockCompleted(this, new TrackableItemListLargeStockCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload TrackableItemList3 replaces the dispatch-only arguments with the boolean
        /// bWithTrackables. It is sent as TrackableItemListBySaleOrderWithTrackables, and the
        /// result is read from TrackableItemListBySaleOrderWithTrackablesResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableItemList3")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderWithTrackablesResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrderWithTrackables", RequestElementName="TrackableItemListBySaleOrderWithTrackables", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListBySaleOrderWithTrackablesResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemList(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, bool bWithTrackables, string strDealerCode) {
            // The bool is boxed like the ints and serialized as an XML boolean element in sixth
            // position.
            object[] results = this.Invoke("TrackableItemList3", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        bWithTrackables,
                        strDealerCode});
            // Casts the single returned value to a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state.
        /// </summary>
        public void TrackableItemList3Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, bool bWithTrackables, string strDealerCode) {
            this.TrackableItemList3Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, bWithTrackables, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the with-trackables overload.
        /// </summary>
        public void TrackableItemList3Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, bool bWithTrackables, string strDealerCode, object userState) {
            // The callback field used only by TrackableItemList3 calls, created lazily.
            if ((this.TrackableItemList3OperationCompleted == null)) {
                this.TrackableItemList3OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemList3OperationCompleted);
            }
            // Same seven arguments, in the same order, as the blocking call.
            this.InvokeAsync("TrackableItemList3", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        bWithTrackables,
                        strDealerCode}, this.TrackableItemList3OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemList3Completed from the raw completion.
        /// </summary>
        private void OnTrackableItemList3OperationCompleted(object arg) {
            if ((this.TrackableItemList3Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemList3Completed(this, new TrackableItemList3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// ProductAvailabilityList sends two int arrays in one request. The serializer writes each
        /// array as a wrapper element with one child per entry, so the whole product and
        /// trackable-item lists reach the server together with the site and sale-order keys.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductAvailabilityList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductAvailabilityList(int iSiteID, int[] ProductIDs, int[] TrackableItemIDs, int iSaleOrderID, string strDealerCode) {
            // Arrays are placed in the argument array as whole objects, not spread out, so each
            // fills one parameter position.
            object[] results = this.Invoke("ProductAvailabilityList", new object[] {
                        iSiteID,
                        ProductIDs,
                        TrackableItemIDs,
                        iSaleOrderID,
                        strDealerCode});
            // Returns the availability dataset.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// No-state variant of the availability call.
        /// </summary>
        public void ProductAvailabilityListAsync(int iSiteID, int[] ProductIDs, int[] TrackableItemIDs, int iSaleOrderID, string strDealerCode) {
            this.ProductAvailabilityListAsync(iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking availability check. The caller should not change the arrays until the call
        /// completes, because serialization reads them after this method returns.
        /// </summary>
        public void ProductAvailabilityListAsync(int iSiteID, int[] ProductIDs, int[] TrackableItemIDs, int iSaleOrderID, string strDealerCode, object userState) {
            // Builds the availability callback on first use.
            if ((this.ProductAvailabilityListOperationCompleted == null)) {
                this.ProductAvailabilityListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductAvailabilityListOperationCompleted);
            }
            // Starts the availability request with the arrays in second and third position.
            this.InvokeAsync("ProductAvailabilityList", new object[] {
                        iSiteID,
                        ProductIDs,
                        TrackableItemIDs,
                        iSaleOrderID,
                        strDealerCode}, this.ProductAvailabilityListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductAvailabilityListCompleted with typed args.
        /// </summary>
        private void OnProductAvailabilityListOperationCompleted(object arg) {
            if ((this.ProductAvailabilityListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductAvailabilityListCompleted(this, new ProductAvailabilityListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload TrackableItemList4 takes only a format-number string and the dealer code. It
        /// travels as TrackableItemListByFormat and returns in TrackableItemListByFormatResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableItemList4")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListByFormatResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListByFormat", RequestElementName="TrackableItemListByFormat", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListByFormatResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemList(string sTrackableFormatNumber, string strDealerCode) {
            // Two-element argument array keyed by MessageName TrackableItemList4.
            object[] results = this.Invoke("TrackableItemList4", new object[] {
                        sTrackableFormatNumber,
                        strDealerCode});
            // Returns the dataset found for the given format number.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state.
        /// </summary>
        public void TrackableItemList4Async(string sTrackableFormatNumber, string strDealerCode) {
            this.TrackableItemList4Async(sTrackableFormatNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Async lookup by format number; the user state comes back in TrackableItemList4Completed.
        /// </summary>
        public void TrackableItemList4Async(string sTrackableFormatNumber, string strDealerCode, object userState) {
            // Creates the TrackableItemList4 callback once per instance.
            if ((this.TrackableItemList4OperationCompleted == null)) {
                this.TrackableItemList4OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemList4OperationCompleted);
            }
            // Starts the format-number lookup.
            this.InvokeAsync("TrackableItemList4", new object[] {
                        sTrackableFormatNumber,
                        strDealerCode}, this.TrackableItemList4OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemList4Completed for this overload only.
        /// </summary>
        private void OnTrackableItemList4OperationCompleted(object arg) {
            if ((this.TrackableItemList4Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemList4Completed(this, new TrackableItemList4CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemByLocationList takes ProductID before LocationID, the reverse of the
        /// sibling list methods. Both are int, so swapped arguments still compile but query the
        /// wrong pair.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemByLocationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemByLocationList(int SiteID, int ProductID, int LocationID, int ItemStatusID, string strDealerCode) {
            // Packed in this method's own order, ProductID second and LocationID third, to match
            // the server parameters.
            object[] results = this.Invoke("TrackableItemByLocationList", new object[] {
                        SiteID,
                        ProductID,
                        LocationID,
                        ItemStatusID,
                        strDealerCode});
            // Returns the by-location dataset.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state forwarder. It keeps the ProductID-then-LocationID order when passing
        /// arguments on.
        /// </summary>
        public void TrackableItemByLocationListAsync(int SiteID, int ProductID, int LocationID, int ItemStatusID, string strDealerCode) {
            this.TrackableItemByLocationListAsync(SiteID, ProductID, LocationID, ItemStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async by-location list. The argument order is the same as in the blocking method.
        /// </summary>
        public void TrackableItemByLocationListAsync(int SiteID, int ProductID, int LocationID, int ItemStatusID, string strDealerCode, object userState) {
            // Lazily creates the callback for by-location calls.
            if ((this.TrackableItemByLocationListOperationCompleted == null)) {
                this.TrackableItemByLocationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemByLocationListOperationCompleted);
            }
            // The order ProductID then LocationID is kept here as well.
            this.InvokeAsync("TrackableItemByLocationList", new object[] {
                        SiteID,
                        ProductID,
                        LocationID,
                        ItemStatusID,
                        strDealerCode}, this.TrackableItemByLocationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemByLocationListCompleted with typed args.
        /// </summary>
        private void OnTrackableItemByLocationListOperationCompleted(object arg) {
            if ((this.TrackableItemByLocationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemByLocationListCompleted(this, new TrackableItemByLocationListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemSave sends a whole DataSet and gets back an int. The DataSet serializes
        /// itself to XML, schema included, so the server receives both its structure and its rows.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int TrackableItemSave(System.Data.DataSet dsTrackableItem, string strDealerCode) {
            // The dataset goes in first position, followed by the dealer code.
            object[] results = this.Invoke("TrackableItemSave", new object[] {
                        dsTrackableItem,
                        strDealerCode});
            // This is an unboxing cast: the reply must hold an int. If results[0] were null, the
            // cast would throw NullReferenceException instead of returning zero.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Save without a user state.
        /// </summary>
        public void TrackableItemSaveAsync(System.Data.DataSet dsTrackableItem, string strDealerCode) {
            this.TrackableItemSaveAsync(dsTrackableItem, strDealerCode, null);
        }
        
        /// <summary>
        /// Async save. Because serialization happens later, the dataset should not be edited until
        /// TrackableItemSaveCompleted fires.
        /// </summary>
        public void TrackableItemSaveAsync(System.Data.DataSet dsTrackableItem, string strDealerCode, object userState) {
            // Creates the save callback on first use.
            if ((this.TrackableItemSaveOperationCompleted == null)) {
                this.TrackableItemSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemSaveOperationCompleted);
            }
            // Starts the save request.
            this.InvokeAsync("TrackableItemSave", new object[] {
                        dsTrackableItem,
                        strDealerCode}, this.TrackableItemSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemSaveCompleted. Its typed args carry the int result along with any
        /// error.
        /// </summary>
        private void OnTrackableItemSaveOperationCompleted(object arg) {
            if ((this.TrackableItemSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemSaveCompleted(this, new TrackableItemSaveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemListForRestock takes one number string. The parameter name
        /// sTrackableNnumber becomes the request element name as spelled, so it must match what the
        /// server expects.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForRestock", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForRestock(string sTrackableNnumber, string strDealerCode) {
            // Two arguments: the number string, then the dealer code.
            object[] results = this.Invoke("TrackableItemListForRestock", new object[] {
                        sTrackableNnumber,
                        strDealerCode});
            // Returns the restock dataset.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state.
        /// </summary>
        public void TrackableItemListForRestockAsync(string sTrackableNnumber, string strDealerCode) {
            this.TrackableItemListForRestockAsync(sTrackableNnumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Async restock lookup. The user state comes back in the Completed event.
        /// </summary>
        public void TrackableItemListForRestockAsync(string sTrackableNnumber, string strDealerCode, object userState) {
            // The restock callback is created once and reused.
            if ((this.TrackableItemListForRestockOperationCompleted == null)) {
                this.TrackableItemListForRestockOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForRestockOperationCompleted);
            }
            // Starts the restock request.
            this.InvokeAsync("TrackableItemListForRestock", new object[] {
                        sTrackableNnumber,
                        strDealerCode}, this.TrackableItemListForRestockOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemListForRestockCompleted with typed args.
        /// </summary>
        private void OnTrackableItemListForRestockOperationCompleted(object arg) {
            if ((this.TrackableItemListForRestockCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemListForRestockCompleted(this, new TrackableItemListForRestockCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// TrackableItemListForPOReservedSaleOrders filters by a SaleOrderDetailID in fifth
        /// position. It is the first of two overloads with this C# name and keeps the default
        /// message name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForPOReservedSaleOrders", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForPOReservedSaleOrders(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode) {
            // Six arguments, sent under the plain operation name.
            object[] results = this.Invoke("TrackableItemListForPOReservedSaleOrders", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        strDealerCode});
            // Returns the reserved-order dataset.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state forwarder for the single-key overload.
        /// </summary>
        public void TrackableItemListForPOReservedSaleOrdersAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode) {
            this.TrackableItemListForPOReservedSaleOrdersAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the single-key overload. Its event and callback carry no numeric suffix.
        /// </summary>
        public void TrackableItemListForPOReservedSaleOrdersAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode, object userState) {
            // Builds the callback for this overload once.
            if ((this.TrackableItemListForPOReservedSaleOrdersOperationCompleted == null)) {
                this.TrackableItemListForPOReservedSaleOrdersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForPOReservedSaleOrdersOperationCompleted);
            }
            // Starts the request for the single-key overload.
            this.InvokeAsync("TrackableItemListForPOReservedSaleOrders", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        strDealerCode}, this.TrackableItemListForPOReservedSaleOrdersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemListForPOReservedSaleOrdersCompleted. The overload with the suffix 1
        /// has its own event.
        /// </summary>
        private void OnTrackableItemListForPOReservedSaleOrdersOperationCompleted(object arg) {
            if ((this.TrackableItemListForPOReservedSaleOrdersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs e = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TrackableItemListForPOReservedSaleOrdersCompleted(this, new TrackableItemListForPOReservedSaleOrdersCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Second overload, which adds SaleOrderID after SaleOrderDetailID. MessageName
        /// TrackableItemListForPOReservedSaleOrders1 separates it from the six-argument form, and
        /// the wire names it TrackableItemListForPOReservedSaleOrdersWithSaleID.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="TrackableItemListForPOReservedSaleOrders1")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListForPOReservedSaleOrdersWithSaleIDResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForPOReservedSaleOrdersWithSaleID", RequestElementName="TrackableItemListForPOReservedSaleOrdersWithSaleID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListForPOReservedSaleOrdersWithSaleIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForPOReservedSaleOrders(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, int SaleOrderID, string strDealerCode) {
            // Invoke is keyed by the suffixed MessageName, so this overload reaches the WithSaleID
            // server operation, not the plain one.
            object[] results = this.Invoke("TrackableItemListForPOReservedSaleOrders1", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        SaleOrderID,
                        strDealerCode});
            // Returns the dataset read from the WithSaleID result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null user state. The suffix 1 keeps this member separate from the single-key
        /// async methods.
        /// </summary>
        public void TrackableItemListForPOReservedSaleOrders1Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, int SaleOrderID, string strDealerCode) {
            this.TrackableItemListForPOReservedSaleOrders1Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the two-key overload. The user state is echoed back on completion.
        /// </summary>
        public void TrackableItemListForPOReservedSaleOrders1Async(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, int SaleOrderID, string strDealerCode, object userState) {
            // The suffixed callback field is created lazily and used only by this overload.
            if ((this.TrackableItemListForPOReservedSaleOrders1OperationCompleted == null)) {
                this.TrackableItemListForPOReservedSaleOrders1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForPOReservedSaleOrders1OperationCompleted);
            }
            // Starts the two-key request with SaleOrderDetailID before SaleOrderID, the same order
            // as the blocking call.
            this.InvokeAsync("TrackableItemListForPOReservedSaleOrders1", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        SaleOrderID,
                        strDealerCode}, this.TrackableItemListForPOReservedSaleOrders1OperationCompleted, userState);
        }
    }
}
