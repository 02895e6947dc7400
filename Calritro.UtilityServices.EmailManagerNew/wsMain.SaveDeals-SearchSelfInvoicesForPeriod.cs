/*
 * Client-side proxy methods for remote SOAP operations that save and list deals, search and save
 * fulfilment orders, and fetch self-billing data. Each operation follows one pattern. A blocking
 * method passes its arguments, in declared order, to the base class's Invoke and unboxes slot 0 of
 * the returned array. An async pair is also provided: the short overload forwards a null
 * userState, and the long one lazily caches a SendOrPostCallback and calls InvokeAsync. A private
 * completion handler then wraps the posted InvokeCompletedEventArgs in a typed args object and
 * raises the matching Completed event, but only if a handler is subscribed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion handler for the async DealChannelList call. The base class posts it one
        /// InvokeCompletedEventArgs once the call finishes, fails or is cancelled, and it re-raises
        /// that outcome as the typed DealChannelListCompleted event.
        /// </summary>
        private void OnDealChannelListOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped without notice, including any Error, so a
            // caller that starts the async call must attach a handler first or it never learns of
            // failures.
            if ((this.DealChannelListCompleted != null)) {
                // The cast holds because InvokeAsync hands this callback an
                // InvokeCompletedEventArgs; any other argument type would throw
                // InvalidCastException here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs internalArg = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied across unchanged, so a
                // subscriber can read the outcome and use UserState to match it to the call that
                // started it.
                this.DealChannelListCompleted(this, new DealChannelListCompletedEventArgs(internalArg.Results, internalArg.Error, internalArg.Cancelled, internalArg.UserState));
            }
        }

        /// <summary>
        /// Document-literal, wrapped: the arguments travel as child elements of one request element
        /// named after the operation, and their element names come from the C# parameter names, so
        /// renaming strDealerCode or ds changes the message the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDeals", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveDeals(string strDealerCode, System.Data.DataSet ds) {
            // Invoke blocks the calling thread until a response or timeout; a SOAP fault from the
            // server surfaces as SoapException and a network failure as WebException, so nothing
            // is returned in those cases. The array must follow the parameter order, because the
            // serializer matches values to parameters by position.
            object[] results = this.Invoke("SaveDeals", new object[] {
                        strDealerCode,
                        ds});
            // Slot 0 holds the operation's return value, boxed; it is unboxed to int here, so the
            // response must carry an int.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SaveDealsAsync(string strDealerCode, System.Data.DataSet ds) {
            // Forwards with a null userState. A non-null userState is tracked while the call runs
            // and two overlapping calls must not share one, whereas a null one can be reused but
            // leaves the completed event unable to tell such calls apart.
            this.SaveDealsAsync(strDealerCode, ds, null);
        }
        
        /// <remarks/>
        public void SaveDealsAsync(string strDealerCode, System.Data.DataSet ds, object userState) {
            // The delegate is built on first use and cached in the field, so every later SaveDeals
            // async call reuses the same callback.
            if ((this.SaveDealsOperationCompleted == null)) {
                // InvokeAsync posts to this callback through the synchronization context captured
                // when the call starts, so a call made on a UI thread raises SaveDealsCompleted
                // back on that thread.
                this.SaveDealsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealsOperationCompleted);
            }
            // Returns at once. The request runs in the background, and a server fault or network
            // error does not throw here; it arrives as Error in the completed event. The userState
            // given here can also be passed to CancelAsync to cancel this call.
            this.InvokeAsync("SaveDeals", new object[] {
                        strDealerCode,
                        ds}, this.SaveDealsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the posted outcome of an async SaveDeals call and raises SaveDealsCompleted
        /// with it; when nobody has subscribed the result is discarded.
        /// </summary>
        private void OnSaveDealsOperationCompleted(object arg) {
            if ((this.SaveDealsCompleted != null)) {
                // Always an InvokeCompletedEventArgs, since this method is only registered as the
                // InvokeAsync callback for SaveDeals.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the raw Results array; the int the server returned sits in
                // its first slot, as in the blocking SaveDeals.
                this.SaveDealsCompleted(this, new SaveDealsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealItems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaveDealItems(string strDealerCode, System.Data.DataSet ds) {
            // Same wrapped, literal call shape as SaveDeals: dealer code first, then the DataSet,
            // which the serializer writes into the request as XML. Blocks until the reply arrives
            // and throws on fault or transport failure.
            object[] results = this.Invoke("SaveDealItems", new object[] {
                        strDealerCode,
                        ds});
            // The reply's single value is unboxed to bool, so the server must answer with a
            // boolean for this cast to succeed.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaveDealItemsAsync(string strDealerCode, System.Data.DataSet ds) {
            // Null userState, so overlapping SaveDealItems calls made through this overload cannot
            // be told apart in the completed event.
            this.SaveDealItemsAsync(strDealerCode, ds, null);
        }
        
        /// <remarks/>
        public void SaveDealItemsAsync(string strDealerCode, System.Data.DataSet ds, object userState) {
            // Lazily creates and caches the completion delegate; the null check means only the
            // first async call allocates it.
            if ((this.SaveDealItemsOperationCompleted == null)) {
                // Routes completion to OnSaveDealItemsOperationCompleted through the
                // synchronization context captured when the call starts.
                this.SaveDealItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealItemsOperationCompleted);
            }
            // Non-blocking; errors and cancellation reach the completed event rather than being
            // thrown to the caller.
            this.InvokeAsync("SaveDealItems", new object[] {
                        strDealerCode,
                        ds}, this.SaveDealItemsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the posted outcome of SaveDealItems into the SaveDealItemsCompleted event; without
        /// a subscriber it is silently lost.
        /// </summary>
        private void OnSaveDealItemsOperationCompleted(object arg) {
            if ((this.SaveDealItemsCompleted != null)) {
                // The cast relies on the base class passing InvokeCompletedEventArgs to every
                // InvokeAsync callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState comes back unchanged, which is how a subscriber ties this outcome to
                // the call that started it.
                this.SaveDealItemsCompleted(this, new SaveDealItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealChannels", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaveDealChannels(string strDealerCode, System.Data.DataSet ds) {
            // Sends the dealer code and the DataSet as the SaveDealChannels operation and waits
            // for the reply; faults and network failures throw instead of returning false.
            object[] results = this.Invoke("SaveDealChannels", new object[] {
                        strDealerCode,
                        ds});
            // The result is unboxed from slot 0 as bool, matching the operation's declared return
            // type.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaveDealChannelsAsync(string strDealerCode, System.Data.DataSet ds) {
            // Convenience overload that starts the call with a null userState.
            this.SaveDealChannelsAsync(strDealerCode, ds, null);
        }
        
        /// <remarks/>
        public void SaveDealChannelsAsync(string strDealerCode, System.Data.DataSet ds, object userState) {
            // First async use creates the callback; the field keeps it for all later
            // SaveDealChannels calls on this instance.
            if ((this.SaveDealChannelsOperationCompleted == null)) {
                // Ties completion to OnSaveDealChannelsOperationCompleted, which runs on the
                // captured synchronization context.
                this.SaveDealChannelsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealChannelsOperationCompleted);
            }
            // Starts the call and returns; a second concurrent call needs a different non-null
            // userState, or a null one, to be accepted.
            this.InvokeAsync("SaveDealChannels", new object[] {
                        strDealerCode,
                        ds}, this.SaveDealChannelsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveDealChannelsCompleted with the posted outcome when a handler is attached, and
        /// does nothing otherwise.
        /// </summary>
        private void OnSaveDealChannelsOperationCompleted(object arg) {
            if ((this.SaveDealChannelsCompleted != null)) {
                // The argument is the InvokeCompletedEventArgs that InvokeAsync produced for this
                // call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState pass through unchanged to the typed
                // args.
                this.SaveDealChannelsCompleted(this, new SaveDealChannelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList02", RequestElementName="LatestDealList02", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList02Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList02Result")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText) {
            // Three overloads share the C# name LatestDealList, so Invoke is given the unique
            // MessageName LatestDealList1 to find this overload's attributes. On the wire the
            // request element is LatestDealList02. This overload is the one taking DealsSearchText
            // and no conDefID, and its twelve values must stay in parameter order.
            object[] results = this.Invoke("LatestDealList1", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        DealsSearchText});
            // The reply's DataSet is taken from slot 0; a plain reference cast, so a missing
            // result gives null rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList1Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText) {
            // The async method is named after the MessageName rather than overloaded, so it maps
            // to one server operation without ambiguity; it forwards every filter argument with a
            // null userState.
            this.LatestDealList1Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, null);
        }
        
        /// <remarks/>
        public void LatestDealList1Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, object userState) {
            // Callback for the LatestDealList1 operation is created once and then reused from the
            // field.
            if ((this.LatestDealList1OperationCompleted == null)) {
                // Completion goes to OnLatestDealList1OperationCompleted through the captured
                // synchronization context.
                this.LatestDealList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList1OperationCompleted);
            }
            // The argument order here must match the blocking overload exactly, since both are
            // serialized against the same method description found by the name LatestDealList1.
            this.InvokeAsync("LatestDealList1", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        DealsSearchText}, this.LatestDealList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Re-raises the outcome of the twelve-argument async deal list call as
        /// LatestDealList1Completed, or drops it when nobody is listening.
        /// </summary>
        private void OnLatestDealList1OperationCompleted(object arg) {
            if ((this.LatestDealList1Completed != null)) {
                // Cast holds because InvokeAsync always supplies InvokeCompletedEventArgs to this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet arrives in the first slot of Results, exactly as in the blocking
                // call.
                this.LatestDealList1Completed(this, new LatestDealList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_1", RequestElementName="LatestDealList_1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList_1Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList2")]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList_1Result")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID) {
            // Second LatestDealList overload, told apart from the others by taking FreeDeals and
            // conDefID instead of DealsSearchText. Invoke uses the MessageName LatestDealList2,
            // while the request element sent is LatestDealList_1, so the three names differ and
            // must not be confused when editing.
            object[] results = this.Invoke("LatestDealList2", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        FreeDeals,
                        conDefID});
            // Reference cast of slot 0 to DataSet; null passes through if the server sends no
            // result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList2Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID) {
            // Forwards all thirteen filter values with a null userState.
            this.LatestDealList2Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, conDefID, null);
        }
        
        /// <remarks/>
        public void LatestDealList2Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID, object userState) {
            // Cached delegate for LatestDealList2, built only on the first async call.
            if ((this.LatestDealList2OperationCompleted == null)) {
                // Points completion at OnLatestDealList2OperationCompleted.
                this.LatestDealList2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList2OperationCompleted);
            }
            // Same thirteen values in the same order as the blocking overload; swapping FreeDeals
            // and conDefID would not compile, but reordering two ints such as ChannelID and
            // DealChannelID would and would send wrong filters.
            this.InvokeAsync("LatestDealList2", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        FreeDeals,
                        conDefID}, this.LatestDealList2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the async result of LatestDealList2 to LatestDealList2Completed subscribers
        /// only when some exist.
        /// </summary>
        private void OnLatestDealList2OperationCompleted(object arg) {
            if ((this.LatestDealList2Completed != null)) {
                // InvokeCompletedEventArgs is the only type InvokeAsync posts here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four pieces of the outcome are copied into the typed args without change.
                this.LatestDealList2Completed(this, new LatestDealList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_2", RequestElementName="LatestDealList_2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList_2Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList3")]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList_2Result")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID) {
            // Third overload, which takes both DealsSearchText and conDefID. It is sent under
            // MessageName LatestDealList3 with request element LatestDealList_2. Its C# signature
            // differs from the second overload only in the type of the twelfth parameter (string
            // rather than bool).
            object[] results = this.Invoke("LatestDealList3", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        DealsSearchText,
                        conDefID});
            // DataSet from slot 0 via reference cast; null if the reply holds none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList3Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID) {
            // Starts LatestDealList3 with a null userState.
            this.LatestDealList3Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, conDefID, null);
        }
        
        /// <remarks/>
        public void LatestDealList3Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID, object userState) {
            // Lazily caches the LatestDealList3 callback.
            if ((this.LatestDealList3OperationCompleted == null)) {
                // Completion handler bound here runs through the synchronization context captured
                // at call time.
                this.LatestDealList3OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList3OperationCompleted);
            }
            // Argument list mirrors the blocking LatestDealList3 call in the same order.
            this.InvokeAsync("LatestDealList3", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        DealsSearchText,
                        conDefID}, this.LatestDealList3OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LatestDealList3Completed with the posted outcome, or discards it when
        /// unsubscribed.
        /// </summary>
        private void OnLatestDealList3OperationCompleted(object arg) {
            if ((this.LatestDealList3Completed != null)) {
                // Cast is safe only because this handler is registered solely with InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is returned unchanged so callers can match overlapping requests.
                this.LatestDealList3Completed(this, new LatestDealList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Document-literal, wrapped operation taking a dealer code, a DataSet and a file name and
        /// returning a string; element names follow the parameter names, FileName included.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentOrderReferanceValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string FulfilmentOrderReferanceValidation(string strDealerCode, System.Data.DataSet ds, string FileName) {
            // Blocks until the server replies; faults surface as exceptions rather than as a
            // string result.
            object[] results = this.Invoke("FulfilmentOrderReferanceValidation", new object[] {
                        strDealerCode,
                        ds,
                        FileName});
            // A string cast of a null slot gives null without throwing, so callers should handle a
            // null reply.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void FulfilmentOrderReferanceValidationAsync(string strDealerCode, System.Data.DataSet ds, string FileName) {
            // Forwards the three arguments with a null userState.
            this.FulfilmentOrderReferanceValidationAsync(strDealerCode, ds, FileName, null);
        }
        
        /// <remarks/>
        public void FulfilmentOrderReferanceValidationAsync(string strDealerCode, System.Data.DataSet ds, string FileName, object userState) {
            // The completion delegate is built once per instance and reused from this field.
            if ((this.FulfilmentOrderReferanceValidationOperationCompleted == null)) {
                // Binds completion to OnFulfilmentOrderReferanceValidationOperationCompleted.
                this.FulfilmentOrderReferanceValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulfilmentOrderReferanceValidationOperationCompleted);
            }
            // Starts the call in the background; the string result or any error arrives in the
            // completed event.
            this.InvokeAsync("FulfilmentOrderReferanceValidation", new object[] {
                        strDealerCode,
                        ds,
                        FileName}, this.FulfilmentOrderReferanceValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the posted outcome into the FulfilmentOrderReferanceValidationCompleted event
        /// when it has subscribers.
        /// </summary>
        private void OnFulfilmentOrderReferanceValidationOperationCompleted(object arg) {
            if ((this.FulfilmentOrderReferanceValidationCompleted != null)) {
                // InvokeAsync always hands this callback an InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState move to the typed args as-is.
                this.FulfilmentOrderReferanceValidationCompleted(this, new FulfilmentOrderReferanceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentList(string strDealerCode, int FulfilmentOrderID) {
            // Requests the list for one fulfilment order ID; the int travels as a literal XML
            // element after the dealer code.
            object[] results = this.Invoke("FulFilmentList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID});
            // DataSet from slot 0 by reference cast; a null reply passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListAsync(string strDealerCode, int FulfilmentOrderID) {
            // Null userState overload for FulFilmentList.
            this.FulFilmentListAsync(strDealerCode, FulfilmentOrderID, null);
        }
        
        /// <remarks/>
        public void FulFilmentListAsync(string strDealerCode, int FulfilmentOrderID, object userState) {
            // Creates the FulFilmentList callback on first use only.
            if ((this.FulFilmentListOperationCompleted == null)) {
                // Completion goes to OnFulFilmentListOperationCompleted through the captured
                // synchronization context.
                this.FulFilmentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListOperationCompleted);
            }
            // Non-blocking start; argument order must match the blocking method.
            this.InvokeAsync("FulFilmentList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID}, this.FulFilmentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FulFilmentListCompleted with the posted outcome when anyone has subscribed.
        /// </summary>
        private void OnFulFilmentListOperationCompleted(object arg) {
            if ((this.FulFilmentListCompleted != null)) {
                // The cast relies on InvokeAsync supplying InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Outcome fields are forwarded unchanged.
                this.FulFilmentListCompleted(this, new FulFilmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeach", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentListForSeach(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef) {
            // Search by dealer, date range, status and order reference. The two DateTime values
            // are written as xs:dateTime, and their DateTimeKind decides whether a time-zone
            // offset goes on the wire, which can shift the range the server sees.
            object[] results = this.Invoke("FulFilmentListForSeach", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef});
            // Result DataSet from slot 0; null if the reply carries none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef) {
            // Starts the search with a null userState.
            this.FulFilmentListForSeachAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, null);
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, object userState) {
            // Lazily creates and caches the search callback.
            if ((this.FulFilmentListForSeachOperationCompleted == null)) {
                // Binds completion to OnFulFilmentListForSeachOperationCompleted.
                this.FulFilmentListForSeachOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListForSeachOperationCompleted);
            }
            // Same six values in the same order as the blocking search.
            this.InvokeAsync("FulFilmentListForSeach", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef}, this.FulFilmentListForSeachOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FulFilmentListForSeachCompleted with the posted outcome if subscribed; otherwise
        /// it is lost.
        /// </summary>
        private void OnFulFilmentListForSeachOperationCompleted(object arg) {
            if ((this.FulFilmentListForSeachCompleted != null)) {
                // Argument is always InvokeCompletedEventArgs from InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState passes through so the caller can match the result to its search.
                this.FulFilmentListForSeachCompleted(this, new FulFilmentListForSeachCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeachwithDealerName", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentListForSeachwithDealerName(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName) {
            // Same search as FulFilmentListForSeach plus a DealerName filter appended last; as
            // before, DateTimeKind affects how Fromdate and Todate are sent.
            object[] results = this.Invoke("FulFilmentListForSeachwithDealerName", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef,
                        DealerName});
            // DataSet from slot 0 via reference cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachwithDealerNameAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName) {
            // Forwards all seven search values with a null userState.
            this.FulFilmentListForSeachwithDealerNameAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName, null);
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachwithDealerNameAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName, object userState) {
            // Callback for this search is created once and kept in the field.
            if ((this.FulFilmentListForSeachwithDealerNameOperationCompleted == null)) {
                // Completion is routed to
                // OnFulFilmentListForSeachwithDealerNameOperationCompleted.
                this.FulFilmentListForSeachwithDealerNameOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListForSeachwithDealerNameOperationCompleted);
            }
            // Background start; argument order mirrors the blocking method.
            this.InvokeAsync("FulFilmentListForSeachwithDealerName", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef,
                        DealerName}, this.FulFilmentListForSeachwithDealerNameOperationCompleted, userState);
        }
        
        /// <summary>
        /// Publishes the outcome of the dealer-name search through its Completed event when
        /// subscribed.
        /// </summary>
        private void OnFulFilmentListForSeachwithDealerNameOperationCompleted(object arg) {
            if ((this.FulFilmentListForSeachwithDealerNameCompleted != null)) {
                // InvokeAsync guarantees this argument type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four outcome fields are carried across without change.
                this.FulFilmentListForSeachwithDealerNameCompleted(this, new FulFilmentListForSeachwithDealerNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int FulFilmentSave(string strDealerCode, System.Data.DataSet ds) {
            // Sends the dealer code and the fulfilment DataSet and blocks for the reply; faults
            // throw rather than returning a value.
            object[] results = this.Invoke("FulFilmentSave", new object[] {
                        strDealerCode,
                        ds});
            // The reply is unboxed from slot 0 to int, so the server must return an integer.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentSaveAsync(string strDealerCode, System.Data.DataSet ds) {
            // Null userState overload for FulFilmentSave.
            this.FulFilmentSaveAsync(strDealerCode, ds, null);
        }
        
        /// <remarks/>
        public void FulFilmentSaveAsync(string strDealerCode, System.Data.DataSet ds, object userState) {
            // The FulFilmentSave callback is allocated once per proxy instance.
            if ((this.FulFilmentSaveOperationCompleted == null)) {
                // Completion runs OnFulFilmentSaveOperationCompleted on the captured
                // synchronization context.
                this.FulFilmentSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentSaveOperationCompleted);
            }
            // Returns at once; the saved result or an error arrives in FulFilmentSaveCompleted.
            this.InvokeAsync("FulFilmentSave", new object[] {
                        strDealerCode,
                        ds}, this.FulFilmentSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FulFilmentSaveCompleted with the posted outcome when a handler is attached.
        /// </summary>
        private void OnFulFilmentSaveOperationCompleted(object arg) {
            if ((this.FulFilmentSaveCompleted != null)) {
                // Always InvokeCompletedEventArgs, as this handler is only used with InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The int result remains boxed in Results for the typed args to expose.
                this.FulFilmentSaveCompleted(this, new FulFilmentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSaleOrderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentSaleOrderList(string strDealerCode, int FulfilmentOrderID) {
            // Requests sale orders for one fulfilment order ID, with the same argument shape as
            // FulFilmentList.
            object[] results = this.Invoke("FulFilmentSaleOrderList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID});
            // DataSet from slot 0; null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentSaleOrderListAsync(string strDealerCode, int FulfilmentOrderID) {
            // Starts the call with a null userState.
            this.FulFilmentSaleOrderListAsync(strDealerCode, FulfilmentOrderID, null);
        }
        
        /// <remarks/>
        public void FulFilmentSaleOrderListAsync(string strDealerCode, int FulfilmentOrderID, object userState) {
            // Lazily caches the sale order list callback.
            if ((this.FulFilmentSaleOrderListOperationCompleted == null)) {
                // Binds completion to OnFulFilmentSaleOrderListOperationCompleted.
                this.FulFilmentSaleOrderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentSaleOrderListOperationCompleted);
            }
            // Background start with the same two arguments in order.
            this.InvokeAsync("FulFilmentSaleOrderList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID}, this.FulFilmentSaleOrderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FulFilmentSaleOrderListCompleted when subscribed, and otherwise drops the
        /// outcome.
        /// </summary>
        private void OnFulFilmentSaleOrderListOperationCompleted(object arg) {
            if ((this.FulFilmentSaleOrderListCompleted != null)) {
                // Cast relies on InvokeAsync's argument type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Outcome fields are forwarded unchanged.
                this.FulFilmentSaleOrderListCompleted(this, new FulFilmentSaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfbillSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SelfbillSearch(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll) {
            // The reply is a byte array declared as base64Binary: it travels as base64 text in the
            // XML and the serializer decodes it back to bytes. strDealerIDs goes as one string, so
            // any list format is up to the server.
            object[] results = this.Invoke("SelfbillSearch", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        iDealerCategoryID,
                        strDealerIDs,
                        strSelfBillReferance,
                        bShowAll});
            // Reference cast of slot 0 to byte[]; a missing result yields null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SelfbillSearchAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll) {
            // Forwards the seven search values with a null userState.
            this.SelfbillSearchAsync(strDealerCode, DateFrom, DateTo, iDealerCategoryID, strDealerIDs, strSelfBillReferance, bShowAll, null);
        }
        
        /// <remarks/>
        public void SelfbillSearchAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll, object userState) {
            // The SelfbillSearch callback is created on first use only.
            if ((this.SelfbillSearchOperationCompleted == null)) {
                // Completion goes to OnSelfbillSearchOperationCompleted through the captured
                // synchronization context.
                this.SelfbillSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfbillSearchOperationCompleted);
            }
            // Starts the search in the background in the same argument order as the blocking call.
            this.InvokeAsync("SelfbillSearch", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        iDealerCategoryID,
                        strDealerIDs,
                        strSelfBillReferance,
                        bShowAll}, this.SelfbillSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SelfbillSearchCompleted with the posted outcome if subscribed.
        /// </summary>
        private void OnSelfbillSearchOperationCompleted(object arg) {
            if ((this.SelfbillSearchCompleted != null)) {
                // InvokeAsync always posts InvokeCompletedEventArgs here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The decoded byte array stays in Results for the typed args.
                this.SelfbillSearchCompleted(this, new SelfbillSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillTablesList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillTablesList(string strDealerCode, int SelfBillID, System.DateTime cutoffdate) {
            // Fetches tables for one self-bill ID up to a cut-off date; DateTimeKind of cutoffdate
            // affects the offset sent.
            object[] results = this.Invoke("SelfBillTablesList", new object[] {
                        strDealerCode,
                        SelfBillID,
                        cutoffdate});
            // DataSet from slot 0; a null reply passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillTablesListAsync(string strDealerCode, int SelfBillID, System.DateTime cutoffdate) {
            // Null userState overload for SelfBillTablesList.
            this.SelfBillTablesListAsync(strDealerCode, SelfBillID, cutoffdate, null);
        }
        
        /// <remarks/>
        public void SelfBillTablesListAsync(string strDealerCode, int SelfBillID, System.DateTime cutoffdate, object userState) {
            // The callback is built once and reused from the field.
            if ((this.SelfBillTablesListOperationCompleted == null)) {
                // Binds completion to OnSelfBillTablesListOperationCompleted.
                this.SelfBillTablesListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillTablesListOperationCompleted);
            }
            // Non-blocking start with the three values in parameter order.
            this.InvokeAsync("SelfBillTablesList", new object[] {
                        strDealerCode,
                        SelfBillID,
                        cutoffdate}, this.SelfBillTablesListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SelfBillTablesListCompleted with the posted outcome when it has subscribers.
        /// </summary>
        private void OnSelfBillTablesListOperationCompleted(object arg) {
            if ((this.SelfBillTablesListCompleted != null)) {
                // The cast holds because only InvokeAsync calls this handler.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are carried over unchanged.
                this.SelfBillTablesListCompleted(this, new SelfBillTablesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriod", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchSelfInvoicesForPeriod(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate) {
            // Sends the dealer code, a cut-off date and the IgnoreDate flag; CutOffDate is sent
            // even when IgnoreDate is true, and its DateTimeKind still shapes the serialized
            // value.
            object[] results = this.Invoke("SearchSelfInvoicesForPeriod", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate});
            // DataSet from slot 0 via reference cast; null if the server returns none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriodAsync(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate) {
            // Forwards to the userState overload with null, so overlapping calls made this way
            // cannot be told apart in the completed event.
            this.SearchSelfInvoicesForPeriodAsync(strDealerCode, CutOffDate, IgnoreDate, null);
        }
    }
}
