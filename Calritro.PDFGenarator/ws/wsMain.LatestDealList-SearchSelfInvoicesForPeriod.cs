/*
 * Client proxy methods that call SOAP operations on a remote service and return decoded results:
 * deal lists, fulfilment order validation, listing, search and save, and self-bill searches. Each
 * synchronous method packs its arguments into an object array in parameter order, passes them to
 * the inherited Invoke, and casts the first element of the reply array to its return type. The
 * paired Async methods call InvokeAsync instead, with a SendOrPostCallback field created on first
 * use. When an asynchronous call finishes, the matching On...OperationCompleted method unpacks the
 * InvokeCompletedEventArgs and forwards results, error, cancellation flag and user state to a
 * handler field, if one is set. The three LatestDealList overloads share one C# name, so each has
 * its own MessageName, and the string passed to Invoke must match it.
 */
namespace Calritro.PDFGenarator.ws {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for LatestDealList1Async. It stays null until the first asynchronous
        /// call of that operation, then the same delegate is reused for every later call, so none
        /// is allocated per request.
        /// </summary>
        private System.Threading.SendOrPostCallback LatestDealList1OperationCompleted;
        
        /// <summary>
        /// Same lazy pattern as the field above, for the LatestDealList2 message; the callback
        /// fields are independent, so using one operation never creates another's delegate.
        /// </summary>
        private System.Threading.SendOrPostCallback LatestDealList2OperationCompleted;
        
        private System.Threading.SendOrPostCallback LatestDealList3OperationCompleted;
        
        private System.Threading.SendOrPostCallback FulfilmentOrderReferanceValidationOperationCompleted;
        
        private System.Threading.SendOrPostCallback FulFilmentListOperationCompleted;
        
        /// <summary>
        /// Shared by every FulFilmentListForSeachAsync call on this proxy instance, whatever user
        /// state each call carries.
        /// </summary>
        private System.Threading.SendOrPostCallback FulFilmentListForSeachOperationCompleted;
        
        private System.Threading.SendOrPostCallback FulFilmentListForSeachwithDealerNameOperationCompleted;
        
        private System.Threading.SendOrPostCallback FulFilmentSaveOperationCompleted;
        
        private System.Threading.SendOrPostCallback FulFilmentSaleOrderListOperationCompleted;
        
        private System.Threading.SendOrPostCallback SelfbillSearchOperationCompleted;
        
        private System.Threading.SendOrPostCallback SelfBillTablesListOperationCompleted;
        
        /// <summary>
        /// Set on the first SearchSelfInvoicesForPeriodAsync call and reused afterwards, like the
        /// other callback fields.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchSelfInvoicesForPeriodOperationCompleted;
        
        /// <summary>
        /// Receives SaveDealChannels completion results; while it is null,
        /// OnSaveDealChannelsOperationCompleted discards the outcome, including any error.
        /// </summary>
        private SaveDealChannelsCompletedEventHandler saveDealChannelsCompletedHandler;
        
        /// <summary>
        /// These handler fields are the only path from a finished asynchronous call to caller code.
        /// Each On...OperationCompleted method checks its own field and does nothing when it is
        /// null, so an async call with no handler attached ends unnoticed, whether it succeeded or
        /// failed.
        /// </summary>
        private LatestDealList1CompletedEventHandler latestDealList1CompletedHandler;
        
        private LatestDealList2CompletedEventHandler latestDealList2CompletedHandler;
        
        private LatestDealList3CompletedEventHandler latestDealList3CompletedHandler;
        
        private FulfilmentOrderReferanceValidationCompletedEventHandler fulfilmentOrderReferanceValidationCompletedHandler;
        
        private FulFilmentListCompletedEventHandler fulFilmentListCompletedHandler;
        
        private FulFilmentListForSeachCompletedEventHandler fulFilmentListForSeachCompletedHandler;
        
        private FulFilmentListForSeachwithDealerNameCompletedEventHandler fulFilmentListForSeachwithDealerNameCompletedHandler;
        
        private FulFilmentSaveCompletedEventHandler fulFilmentSaveCompletedHandler;
        
        private FulFilmentSaleOrderListCompletedEventHandler fulFilmentSaleOrderListCompletedHandler;
        
        private SelfbillSearchCompletedEventHandler selfbillSearchCompletedHandler;
        
        private SelfBillTablesListCompletedEventHandler selfBillTablesListCompletedHandler;
        
        /// <remarks/>
        private void OnSaveDealChannelsOperationCompleted(object arg) {
            // With no handler attached, the returned data and any captured exception are dropped
            // here and nothing is thrown.
            if ((this.saveDealChannelsCompletedHandler != null)) {
                // InvokeAsync hands the completion data over as a plain object; this cast recovers
                // the InvokeCompletedEventArgs that holds Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the four values in the operation's own event args and calls the handler
                // with this proxy as sender. A failed call reaches the handler through Error
                // instead of being thrown from the Async method that started it.
                this.saveDealChannelsCompletedHandler(this, new SaveDealChannelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList02", RequestElementName="LatestDealList02", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList02Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList02Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList1")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText) {
            // Invoke finds the SOAP metadata by the name "LatestDealList1", which is this
            // overload's MessageName. The request goes out with action LatestDealList02 and
            // element LatestDealList02. Arguments are serialized by position, so the array order
            // must match the parameter list: strDealerCode becomes the first child element and
            // DealsSearchText the twelfth.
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
            // Invoke throws on a SOAP fault or transport failure, so this line is reached only
            // after a reply. The single return element, LatestDealList02Result, arrives as
            // results[0] and is cast to a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList1Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText) {
            // Passes a null user state. Every completion of overlapping calls made this way
            // carries the same null UserState, so the handler cannot tell them apart; use the
            // overload with userState for that.
            this.LatestDealList1Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, null);
        }
        
        /// <remarks/>
        public void LatestDealList1Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, object userState) {
            // Creates the callback only on first use, so the field holds one delegate bound to
            // OnLatestDealList1OperationCompleted for the life of the proxy.
            if ((this.LatestDealList1OperationCompleted == null)) {
                this.LatestDealList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList1OperationCompleted);
            }
            // Starts the request and returns at once. When the reply or error arrives, InvokeAsync
            // posts LatestDealList1OperationCompleted with the userState supplied here, so it
            // comes back unchanged in the completion event.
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
        /// Runs when a LatestDealList1 request finishes; it is the only place that result reaches
        /// the caller in the asynchronous path.
        /// </summary>
        private void OnLatestDealList1OperationCompleted(object arg) {
            if ((this.latestDealList1CompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet is still inside the Results array at this point; the whole array is
                // handed to the event args along with the error and cancellation state.
                this.latestDealList1CompletedHandler(this, new LatestDealList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_1", RequestElementName="LatestDealList_1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList_1Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList_1Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList2")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID) {
            // Sent as message LatestDealList2 under SOAP action LatestDealList_1. This overload
            // has 13 arguments: FreeDeals takes the place of DealsSearchText and conDefID is
            // appended. C# picks it over the third overload when the twelfth argument is a bool; a
            // string there selects the third, and twelve arguments select the first.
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
            // The reply element LatestDealList_1Result is deserialized into results[0] and
            // returned as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList2Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID) {
            // Null user state, as in the other short overloads; completions from this form cannot
            // be matched to a particular call.
            this.LatestDealList2Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, conDefID, null);
        }
        
        /// <remarks/>
        public void LatestDealList2Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, int conDefID, object userState) {
            // Binds to OnLatestDealList2OperationCompleted only once; this is not shared with the
            // other two LatestDealList callbacks.
            if ((this.LatestDealList2OperationCompleted == null)) {
                this.LatestDealList2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList2OperationCompleted);
            }
            // Uses the message name LatestDealList2, the same one as the synchronous overload, so
            // both reach the LatestDealList_1 action with an identical 13-element argument order.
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
        /// Forwards the LatestDealList2 outcome to latestDealList2CompletedHandler; with no handler
        /// set, the reply is discarded.
        /// </summary>
        private void OnLatestDealList2OperationCompleted(object arg) {
            if ((this.latestDealList2CompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.latestDealList2CompletedHandler(this, new LatestDealList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_2", RequestElementName="LatestDealList_2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList_2Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList_2Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="LatestDealList3")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID) {
            // Sent as message LatestDealList3 under SOAP action LatestDealList_2. It has the same
            // 13-argument layout as the second overload, except that DealsSearchText (a string) is
            // twelfth and conDefID thirteenth. The message names and action names follow different
            // numbering, so changing one here does not change the other.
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
            // The reply element LatestDealList_2Result comes back as results[0] and is cast to a
            // DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestDealList3Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID) {
            // Delegates to the userState overload with null.
            this.LatestDealList3Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, conDefID, null);
        }
        
        /// <remarks/>
        public void LatestDealList3Async(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, string DealsSearchText, int conDefID, object userState) {
            // Creates the LatestDealList3 callback once; any later call reuses the stored
            // delegate.
            if ((this.LatestDealList3OperationCompleted == null)) {
                this.LatestDealList3OperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealList3OperationCompleted);
            }
            // Same argument order as the synchronous LatestDealList3 call; reordering these
            // entries would send values under the wrong element names.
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
        /// Completion path for LatestDealList3Async; result, error, cancellation and user state go
        /// to latestDealList3CompletedHandler when it is set.
        /// </summary>
        private void OnLatestDealList3OperationCompleted(object arg) {
            if ((this.latestDealList3CompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.latestDealList3CompletedHandler(this, new LatestDealList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentOrderReferanceValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string FulfilmentOrderReferanceValidation(string strDealerCode, System.Data.DataSet ds, string FileName) {
            // Sends the dealer code, a whole DataSet and a file name in that order. The DataSet is
            // serialized into the request body, so a larger DataSet means a larger request.
            object[] results = this.Invoke("FulfilmentOrderReferanceValidation", new object[] {
                        strDealerCode,
                        ds,
                        FileName});
            // The service answers with a single string element, returned here from results[0].
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void FulfilmentOrderReferanceValidationAsync(string strDealerCode, System.Data.DataSet ds, string FileName) {
            // Null user state; concurrent validations started this way cannot be told apart on
            // completion.
            this.FulfilmentOrderReferanceValidationAsync(strDealerCode, ds, FileName, null);
        }
        
        /// <remarks/>
        public void FulfilmentOrderReferanceValidationAsync(string strDealerCode, System.Data.DataSet ds, string FileName, object userState) {
            // Lazy one-time creation of the validation callback, shared by all later calls on this
            // proxy.
            if ((this.FulfilmentOrderReferanceValidationOperationCompleted == null)) {
                this.FulfilmentOrderReferanceValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulfilmentOrderReferanceValidationOperationCompleted);
            }
            // The same DataSet instance passed here is serialized when the request is sent.
            this.InvokeAsync("FulfilmentOrderReferanceValidation", new object[] {
                        strDealerCode,
                        ds,
                        FileName}, this.FulfilmentOrderReferanceValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the validation reply or error to
        /// fulfilmentOrderReferanceValidationCompletedHandler; with no handler set, nothing else
        /// sees it.
        /// </summary>
        private void OnFulfilmentOrderReferanceValidationOperationCompleted(object arg) {
            if ((this.fulfilmentOrderReferanceValidationCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulfilmentOrderReferanceValidationCompletedHandler(this, new FulfilmentOrderReferanceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentList(string strDealerCode, int FulfilmentOrderID) {
            // Two positional arguments, dealer code then FulfilmentOrderID, under action
            // FulFilmentList; the reply is one DataSet.
            object[] results = this.Invoke("FulFilmentList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListAsync(string strDealerCode, int FulfilmentOrderID) {
            // Null user state form of FulFilmentListAsync.
            this.FulFilmentListAsync(strDealerCode, FulfilmentOrderID, null);
        }
        
        /// <remarks/>
        public void FulFilmentListAsync(string strDealerCode, int FulfilmentOrderID, object userState) {
            // Binds to OnFulFilmentListOperationCompleted the first time only.
            if ((this.FulFilmentListOperationCompleted == null)) {
                this.FulFilmentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListOperationCompleted);
            }
            this.InvokeAsync("FulFilmentList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID}, this.FulFilmentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the FulFilmentList outcome to its handler field when that field is set.
        /// </summary>
        private void OnFulFilmentListOperationCompleted(object arg) {
            if ((this.fulFilmentListCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulFilmentListCompletedHandler(this, new FulFilmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeach", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentListForSeach(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef) {
            // Search by dealer code, dealer ID, date range, status and order reference. Fromdate
            // and Todate are written as XML dateTime values, so a DateTime's Kind decides whether
            // an offset, a Z suffix or no zone appears in the request.
            object[] results = this.Invoke("FulFilmentListForSeach", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef});
            // One DataSet from results[0] holds the search reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef) {
            this.FulFilmentListForSeachAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, null);
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, object userState) {
            // Callback for FulFilmentListForSeach, created once and reused.
            if ((this.FulFilmentListForSeachOperationCompleted == null)) {
                this.FulFilmentListForSeachOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListForSeachOperationCompleted);
            }
            // The six values go in the same order as in the synchronous call; the date pair stays
            // third and fourth.
            this.InvokeAsync("FulFilmentListForSeach", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef}, this.FulFilmentListForSeachOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the search outcome to fulFilmentListForSeachCompletedHandler, if set.
        /// </summary>
        private void OnFulFilmentListForSeachOperationCompleted(object arg) {
            if ((this.fulFilmentListForSeachCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulFilmentListForSeachCompletedHandler(this, new FulFilmentListForSeachCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeachwithDealerName", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentListForSeachwithDealerName(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName) {
            // Same as FulFilmentListForSeach but with DealerName appended as the seventh argument;
            // it is a separate SOAP action, not an overload of the same message.
            object[] results = this.Invoke("FulFilmentListForSeachwithDealerName", new object[] {
                        strDealerCode,
                        DealerID,
                        Fromdate,
                        Todate,
                        Status,
                        OrderRef,
                        DealerName});
            // Returns the reply DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachwithDealerNameAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName) {
            // Null user state form; the seven search values are passed through unchanged.
            this.FulFilmentListForSeachwithDealerNameAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName, null);
        }
        
        /// <remarks/>
        public void FulFilmentListForSeachwithDealerNameAsync(string strDealerCode, int DealerID, System.DateTime Fromdate, System.DateTime Todate, int Status, string OrderRef, string DealerName, object userState) {
            // One-time creation of the callback bound to
            // OnFulFilmentListForSeachwithDealerNameOperationCompleted.
            if ((this.FulFilmentListForSeachwithDealerNameOperationCompleted == null)) {
                this.FulFilmentListForSeachwithDealerNameOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentListForSeachwithDealerNameOperationCompleted);
            }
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
        /// Forwards the result to its handler field, or drops it when no handler is set.
        /// </summary>
        private void OnFulFilmentListForSeachwithDealerNameOperationCompleted(object arg) {
            if ((this.fulFilmentListForSeachwithDealerNameCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulFilmentListForSeachwithDealerNameCompletedHandler(this, new FulFilmentListForSeachwithDealerNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int FulFilmentSave(string strDealerCode, System.Data.DataSet ds) {
            // Sends the dealer code and the DataSet to save. The reply is an int, so the cast
            // below unboxes results[0] rather than converting it.
            object[] results = this.Invoke("FulFilmentSave", new object[] {
                        strDealerCode,
                        ds});
            // An unboxing cast needs results[0] to be a boxed int exactly; the serializer produces
            // that from the declared return type.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentSaveAsync(string strDealerCode, System.Data.DataSet ds) {
            // Null user state; results of several overlapping saves arrive without anything to
            // tell them apart.
            this.FulFilmentSaveAsync(strDealerCode, ds, null);
        }
        
        /// <remarks/>
        public void FulFilmentSaveAsync(string strDealerCode, System.Data.DataSet ds, object userState) {
            // Save callback is created on the first asynchronous save and kept for later ones.
            if ((this.FulFilmentSaveOperationCompleted == null)) {
                this.FulFilmentSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentSaveOperationCompleted);
            }
            this.InvokeAsync("FulFilmentSave", new object[] {
                        strDealerCode,
                        ds}, this.FulFilmentSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the save result or error to fulFilmentSaveCompletedHandler; with none set, a
        /// failed save is not reported anywhere.
        /// </summary>
        private void OnFulFilmentSaveOperationCompleted(object arg) {
            if ((this.fulFilmentSaveCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulFilmentSaveCompletedHandler(this, new FulFilmentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSaleOrderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FulFilmentSaleOrderList(string strDealerCode, int FulfilmentOrderID) {
            // Two positional arguments, dealer code and FulfilmentOrderID, sent under action
            // FulFilmentSaleOrderList.
            object[] results = this.Invoke("FulFilmentSaleOrderList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FulFilmentSaleOrderListAsync(string strDealerCode, int FulfilmentOrderID) {
            // Null user state form of the sale order list call.
            this.FulFilmentSaleOrderListAsync(strDealerCode, FulfilmentOrderID, null);
        }
        
        /// <remarks/>
        public void FulFilmentSaleOrderListAsync(string strDealerCode, int FulfilmentOrderID, object userState) {
            // Lazy creation of the sale order list callback.
            if ((this.FulFilmentSaleOrderListOperationCompleted == null)) {
                this.FulFilmentSaleOrderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFulFilmentSaleOrderListOperationCompleted);
            }
            this.InvokeAsync("FulFilmentSaleOrderList", new object[] {
                        strDealerCode,
                        FulfilmentOrderID}, this.FulFilmentSaleOrderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Sends the sale order list outcome to its handler field when that field is set.
        /// </summary>
        private void OnFulFilmentSaleOrderListOperationCompleted(object arg) {
            if ((this.fulFilmentSaleOrderListCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.fulFilmentSaleOrderListCompletedHandler(this, new FulFilmentSaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfbillSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SelfbillSearch(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll) {
            // The return element is declared base64Binary, so the serializer decodes the reply's
            // Base64 text into the byte array returned below. strDealerIDs travels as one string,
            // and bShowAll is the seventh and last argument.
            object[] results = this.Invoke("SelfbillSearch", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        iDealerCategoryID,
                        strDealerIDs,
                        strSelfBillReferance,
                        bShowAll});
            // Returns the decoded bytes from results[0] as they are, without further conversion.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SelfbillSearchAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll) {
            // Null user state form of SelfbillSearchAsync.
            this.SelfbillSearchAsync(strDealerCode, DateFrom, DateTo, iDealerCategoryID, strDealerIDs, strSelfBillReferance, bShowAll, null);
        }
        
        /// <remarks/>
        public void SelfbillSearchAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int iDealerCategoryID, string strDealerIDs, string strSelfBillReferance, bool bShowAll, object userState) {
            // One-time creation of the self-bill search callback.
            if ((this.SelfbillSearchOperationCompleted == null)) {
                this.SelfbillSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfbillSearchOperationCompleted);
            }
            // Argument order mirrors the synchronous SelfbillSearch, with the date pair second and
            // third.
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
        /// Forwards the decoded byte reply, error or cancellation to
        /// selfbillSearchCompletedHandler, if one is attached.
        /// </summary>
        private void OnSelfbillSearchOperationCompleted(object arg) {
            if ((this.selfbillSearchCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.selfbillSearchCompletedHandler(this, new SelfbillSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillTablesList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillTablesList(string strDealerCode, int SelfBillID, System.DateTime cutoffdate) {
            // Sends the dealer code, SelfBillID and cutoffdate in that order; cutoffdate is
            // written as an XML dateTime, so its Kind affects the zone in the request.
            object[] results = this.Invoke("SelfBillTablesList", new object[] {
                        strDealerCode,
                        SelfBillID,
                        cutoffdate});
            // One DataSet reply from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillTablesListAsync(string strDealerCode, int SelfBillID, System.DateTime cutoffdate) {
            // Null user state form of SelfBillTablesListAsync.
            this.SelfBillTablesListAsync(strDealerCode, SelfBillID, cutoffdate, null);
        }
        
        /// <remarks/>
        public void SelfBillTablesListAsync(string strDealerCode, int SelfBillID, System.DateTime cutoffdate, object userState) {
            // Lazy creation of the self-bill tables callback.
            if ((this.SelfBillTablesListOperationCompleted == null)) {
                this.SelfBillTablesListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillTablesListOperationCompleted);
            }
            this.InvokeAsync("SelfBillTablesList", new object[] {
                        strDealerCode,
                        SelfBillID,
                        cutoffdate}, this.SelfBillTablesListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the tables result to selfBillTablesListCompletedHandler when set; otherwise it is
        /// discarded.
        /// </summary>
        private void OnSelfBillTablesListOperationCompleted(object arg) {
            if ((this.selfBillTablesListCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.selfBillTablesListCompletedHandler(this, new SelfBillTablesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriod", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchSelfInvoicesForPeriod(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate) {
            // Sends CutOffDate and IgnoreDate together. The proxy passes both unchanged and leaves
            // their meaning to the service.
            object[] results = this.Invoke("SearchSelfInvoicesForPeriod", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate});
            // Returns the reply DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriodAsync(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate) {
            // Null user state form; the three values pass straight through.
            this.SearchSelfInvoicesForPeriodAsync(strDealerCode, CutOffDate, IgnoreDate, null);
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriodAsync(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, object userState) {
            if ((this.SearchSelfInvoicesForPeriodOperationCompleted == null)) {
                // Binds to OnSearchSelfInvoicesForPeriodOperationCompleted on first use; later
                // calls reuse the stored delegate.
                this.SearchSelfInvoicesForPeriodOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForPeriodOperationCompleted);
            }
            // Starts the call and returns immediately, with completion posted through
            // SearchSelfInvoicesForPeriodOperationCompleted and this userState.
            this.InvokeAsync("SearchSelfInvoicesForPeriod", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate}, this.SearchSelfInvoicesForPeriodOperationCompleted, userState);
        }
    }
}
