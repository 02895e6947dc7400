/*
 * Calls a remote SOAP service through the partial wsMain client class to search self invoices,
 * fetch and reprint self-bill commission statement details, and set a per-dealer update lock. Each
 * operation has a blocking method built on Invoke, plus an async pair in which the shorter
 * overload only adds a null userState. The async overload with userState lazily creates that
 * operation's SendOrPostCallback field, then starts InvokeAsync. When the call ends, a private
 * handler wraps the base class's InvokeCompletedEventArgs in a typed event args object and raises
 * the operation's Completed event. Overloads that share a C# name are told apart only by the
 * message name string passed to Invoke and InvokeAsync.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Xml.Serialization;
    using System.Diagnostics;
    using System.Data;
    using System.ComponentModel;
    using System.Web.Services;
    using System;

    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public void SearchSelfInvoicesForPeriodAsync(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, object userState) {
            // The callback is created only on the first async call for this operation, then kept
            // in the field and reused by every later call on the same proxy instance.
            if ((this.SearchSelfInvoicesForPeriodOperationCompleted == null)) {
                // InvokeAsync posts this callback through the synchronization context captured
                // when the call starts, so Completed handlers run on that context (for example a
                // UI thread) rather than on a network thread.
                this.SearchSelfInvoicesForPeriodOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForPeriodOperationCompleted);
            }
            // Returns at once, without waiting for the response; the three arguments must stay in
            // the same order as the service's request parameters, and userState comes back
            // unchanged in the event args so the caller can match the result to this call.
            this.InvokeAsync("SearchSelfInvoicesForPeriod", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate}, this.SearchSelfInvoicesForPeriodOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per finished async call with the base class's completion data. Subscribe to
        /// SearchSelfInvoicesForPeriodCompleted before calling the Async method, or the outcome,
        /// including any error, is silently dropped here.
        /// </summary>
        private void OnSearchSelfInvoicesForPeriodOperationCompleted(object arg) {
            if ((this.SearchSelfInvoicesForPeriodCompleted != null)) {
                // The posted argument is always the InvokeCompletedEventArgs that InvokeAsync
                // built, so this cast matches what the base class hands to the callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The error and cancel state are passed on, not thrown, so a handler must check
                // Error and Cancelled before using the result; Results keeps the raw object array
                // from the response.
                this.SearchSelfInvoicesForPeriodCompleted(this, new SearchSelfInvoicesForPeriodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriodWithDealerIds" +
            "", RequestElementName="SearchSelfInvoicesForPeriodWithDealerIds", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SearchSelfInvoicesForPeriodWithDealerIdsResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SearchSelfInvoicesForPeriod1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForPeriodWithDealerIdsResult", DataType="base64Binary")]
        public byte[] SearchSelfInvoicesForPeriod(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables) {
            // Blocks until the response arrives and throws on SOAP faults or transport errors.
            // "SearchSelfInvoicesForPeriod1" is this overload's MessageName, which is how Invoke
            // picks it among the C# overloads sharing the name; the wire request element is
            // SearchSelfInvoicesForPeriodWithDealerIds.
            object[] results = this.Invoke("SearchSelfInvoicesForPeriod1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate,
                        DealerCategoryID,
                        DealerIDs,
                        CalledFromSelfBill,
                        WithoutSourceTables});
            // The first result is the return element, which the return attribute marks as
            // base64Binary and which arrives as raw bytes; their layout is set by the service. A
            // null entry passes this cast as null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriod1Async(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables) {
            // Adds a null userState and defers to the full overload, so all async requests for
            // this message share one code path.
            this.SearchSelfInvoicesForPeriod1Async(strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, null);
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriod1Async(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables, object userState) {
            // Each operation has its own callback field, so completions of
            // SearchSelfInvoicesForPeriod1 never raise another operation's event.
            if ((this.SearchSelfInvoicesForPeriod1OperationCompleted == null)) {
                // Binds the callback to the completion handler for this message name, created only
                // once per proxy instance.
                this.SearchSelfInvoicesForPeriod1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForPeriod1OperationCompleted);
            }
            // The seven values go out in the same order as the synchronous overload sends them;
            // adding or reordering a parameter means changing both arrays, or the two paths will
            // send different requests.
            this.InvokeAsync("SearchSelfInvoicesForPeriod1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate,
                        DealerCategoryID,
                        DealerIDs,
                        CalledFromSelfBill,
                        WithoutSourceTables}, this.SearchSelfInvoicesForPeriod1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Dispatch point for the WithDealerIds search: raises
        /// SearchSelfInvoicesForPeriod1Completed only when a handler is attached.
        /// </summary>
        private void OnSearchSelfInvoicesForPeriod1OperationCompleted(object arg) {
            if ((this.SearchSelfInvoicesForPeriod1Completed != null)) {
                // Cast to the base class's completion type, which carries the results, error,
                // cancel flag and caller state.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args give the handler access to the byte array result; Error is passed
                // on here instead of being thrown.
                this.SearchSelfInvoicesForPeriod1Completed(this, new SearchSelfInvoicesForPeriod1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="SearchSelfInvoicesForPeriod2")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriodWithRange" +
            "", RequestElementName="SearchSelfInvoicesForPeriodWithRange", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SearchSelfInvoicesForPeriodWithRangeResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForPeriodWithRangeResult", DataType="base64Binary")]
        public byte[] SearchSelfInvoicesForPeriod(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables, string strGreaterThan, string strLessThan) {
            // Same search as the seven-argument overload plus strGreaterThan and strLessThan, both
            // sent as plain strings with no parsing or checking here. The message name
            // "SearchSelfInvoicesForPeriod2" selects this overload; on the wire the request
            // element is SearchSelfInvoicesForPeriodWithRange.
            object[] results = this.Invoke("SearchSelfInvoicesForPeriod2", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate,
                        DealerCategoryID,
                        DealerIDs,
                        CalledFromSelfBill,
                        WithoutSourceTables,
                        strGreaterThan,
                        strLessThan});
            // Returns the base64 decoded bytes of the WithRange result element; a null entry comes
            // back as null rather than an empty array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriod2Async(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables, string strGreaterThan, string strLessThan) {
            // Convenience overload: passes null as userState to the ten-argument form.
            this.SearchSelfInvoicesForPeriod2Async(strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, strGreaterThan, strLessThan, null);
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForPeriod2Async(string strDealerCode, System.DateTime CutOffDate, bool IgnoreDate, int DealerCategoryID, string DealerIDs, bool CalledFromSelfBill, bool WithoutSourceTables, string strGreaterThan, string strLessThan, object userState) {
            // Lazily creates the callback for the WithRange search, once per proxy instance.
            if ((this.SearchSelfInvoicesForPeriod2OperationCompleted == null)) {
                // The handler is tied to this message name only, so a WithRange completion raises
                // SearchSelfInvoicesForPeriod2Completed and nothing else.
                this.SearchSelfInvoicesForPeriod2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForPeriod2OperationCompleted);
            }
            // Nine values in the order of the request parameters, the two range strings last,
            // matching the synchronous call's array.
            this.InvokeAsync("SearchSelfInvoicesForPeriod2", new object[] {
                        strDealerCode,
                        CutOffDate,
                        IgnoreDate,
                        DealerCategoryID,
                        DealerIDs,
                        CalledFromSelfBill,
                        WithoutSourceTables,
                        strGreaterThan,
                        strLessThan}, this.SearchSelfInvoicesForPeriod2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a WithRange call finishes; without subscribers the result is discarded.
        /// </summary>
        private void OnSearchSelfInvoicesForPeriod2OperationCompleted(object arg) {
            if ((this.SearchSelfInvoicesForPeriod2Completed != null)) {
                // Unpacks the completion data produced by InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers get the result bytes, any error, the cancel flag and the userState they
                // supplied.
                this.SearchSelfInvoicesForPeriod2Completed(this, new SearchSelfInvoicesForPeriod2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForFreeTextOnly", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchSelfInvoicesForFreeTextOnly(string strDealerCode, int DealerID) {
            // Blocks for the response; unlike the searches above, the result is a DataSet, rebuilt
            // by the base class from the XML in the response.
            object[] results = this.Invoke("SearchSelfInvoicesForFreeTextOnly", new object[] {
                        strDealerCode,
                        DealerID});
            // The first result is cast to DataSet; the tables and columns it holds are set by the
            // service, not by this client.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForFreeTextOnlyAsync(string strDealerCode, int DealerID) {
            // Passes a null userState to the three-argument overload.
            this.SearchSelfInvoicesForFreeTextOnlyAsync(strDealerCode, DealerID, null);
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForFreeTextOnlyAsync(string strDealerCode, int DealerID, object userState) {
            // Created once and then reused for each async free text only search on this instance.
            if ((this.SearchSelfInvoicesForFreeTextOnlyOperationCompleted == null)) {
                // Points the callback at OnSearchSelfInvoicesForFreeTextOnlyOperationCompleted for
                // this operation alone.
                this.SearchSelfInvoicesForFreeTextOnlyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForFreeTextOnlyOperationCompleted);
            }
            // Sends the dealer code and numeric dealer ID in request order and returns without
            // waiting.
            this.InvokeAsync("SearchSelfInvoicesForFreeTextOnly", new object[] {
                        strDealerCode,
                        DealerID}, this.SearchSelfInvoicesForFreeTextOnlyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SearchSelfInvoicesForFreeTextOnlyCompleted if anyone listens; otherwise the
        /// DataSet or error is lost.
        /// </summary>
        private void OnSearchSelfInvoicesForFreeTextOnlyOperationCompleted(object arg) {
            if ((this.SearchSelfInvoicesForFreeTextOnlyCompleted != null)) {
                // The argument is the InvokeCompletedEventArgs from the base class.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed through, so the handler must check them before
                // reading the DataSet.
                this.SearchSelfInvoicesForFreeTextOnlyCompleted(this, new SearchSelfInvoicesForFreeTextOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForFreeTextOnlyWithD" +
            "ealerIds", RequestElementName="SearchSelfInvoicesForFreeTextOnlyWithDealerIds", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SearchSelfInvoicesForFreeTextOnly1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult")]
        public System.Data.DataSet SearchSelfInvoicesForFreeTextOnly(string strDealerCode, int DealerID, string DealerList, int DealerCategoryID) {
            // "SearchSelfInvoicesForFreeTextOnly1" is the MessageName that distinguishes this
            // four-argument overload from the two-argument one; the request element is
            // SearchSelfInvoicesForFreeTextOnlyWithDealerIds. DealerList goes out unchanged as a
            // string alongside DealerID and DealerCategoryID.
            object[] results = this.Invoke("SearchSelfInvoicesForFreeTextOnly1", new object[] {
                        strDealerCode,
                        DealerID,
                        DealerList,
                        DealerCategoryID});
            // The DataSet comes from the WithDealerIds result element named on the return
            // attribute.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForFreeTextOnly1Async(string strDealerCode, int DealerID, string DealerList, int DealerCategoryID) {
            // Null userState shorthand for the five-argument overload.
            this.SearchSelfInvoicesForFreeTextOnly1Async(strDealerCode, DealerID, DealerList, DealerCategoryID, null);
        }
        
        /// <remarks/>
        public void SearchSelfInvoicesForFreeTextOnly1Async(string strDealerCode, int DealerID, string DealerList, int DealerCategoryID, object userState) {
            // One-time creation of this operation's callback, kept for later calls on the same
            // instance.
            if ((this.SearchSelfInvoicesForFreeTextOnly1OperationCompleted == null)) {
                // Callback bound to the completion handler for SearchSelfInvoicesForFreeTextOnly1.
                this.SearchSelfInvoicesForFreeTextOnly1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchSelfInvoicesForFreeTextOnly1OperationCompleted);
            }
            // Argument order matches the synchronous overload: code, ID, list, category.
            this.InvokeAsync("SearchSelfInvoicesForFreeTextOnly1", new object[] {
                        strDealerCode,
                        DealerID,
                        DealerList,
                        DealerCategoryID}, this.SearchSelfInvoicesForFreeTextOnly1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for the WithDealerIds free text search, which fires only with a
        /// subscriber.
        /// </summary>
        private void OnSearchSelfInvoicesForFreeTextOnly1OperationCompleted(object arg) {
            if ((this.SearchSelfInvoicesForFreeTextOnly1Completed != null)) {
                // Unwraps the base class's completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler receives the DataSet result together with the error, cancel flag and
                // userState of the call.
                this.SearchSelfInvoicesForFreeTextOnly1Completed(this, new SearchSelfInvoicesForFreeTextOnly1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillCommissionStatmentDetails(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList) {
            // Blocking call; the flag named ignore is sent as is and its meaning is decided by the
            // service. The result is returned as a DataSet.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetails", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList});
            // Casts the first result to DataSet; a null entry stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsAsync(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList) {
            // Forwards to the userState overload with null.
            this.SelfBillCommissionStatmentDetailsAsync(strDealerCode, CutOffDate, ignore, strDealerList, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsAsync(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList, object userState) {
            // The callback is created on the first async statement details call only.
            if ((this.SelfBillCommissionStatmentDetailsOperationCompleted == null)) {
                // Tied to OnSelfBillCommissionStatmentDetailsOperationCompleted, so completions
                // stay with this operation.
                this.SelfBillCommissionStatmentDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetailsOperationCompleted);
            }
            // Four values in request order: dealer code, cut-off date, ignore flag and dealer
            // list.
            this.InvokeAsync("SelfBillCommissionStatmentDetails", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList}, this.SelfBillCommissionStatmentDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SelfBillCommissionStatmentDetailsCompleted when a handler is attached; otherwise
        /// nothing happens.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetailsOperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetailsCompleted != null)) {
                // Completion data as produced by InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results and error state on to the typed event args for the handler to
                // inspect.
                this.SelfBillCommissionStatmentDetailsCompleted(this, new SelfBillCommissionStatmentDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="SelfBillCommissionStatmentDetails1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsFromSe" +
            "lfBill", RequestElementName="SelfBillCommissionStatmentDetailsFromSelfBill", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SelfBillCommissionStatmentDetailsFromSelfBillResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsFromSelfBillResult", DataType="base64Binary")]
        public byte[] SelfBillCommissionStatmentDetails(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList, bool CalledFromSelfBill, bool bInvoiceAF, bool bGenerateSB) {
            // "SelfBillCommissionStatmentDetails1" selects this seven-argument overload; the
            // request element is SelfBillCommissionStatmentDetailsFromSelfBill. Unlike the
            // four-argument overload, which returns a DataSet, this one's result is base64 bytes.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetails1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList,
                        CalledFromSelfBill,
                        bInvoiceAF,
                        bGenerateSB});
            // Returns the raw decoded bytes of the FromSelfBill result; the caller has to
            // interpret their format.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetails1Async(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList, bool CalledFromSelfBill, bool bInvoiceAF, bool bGenerateSB) {
            // Supplies a null userState to the eight-argument overload.
            this.SelfBillCommissionStatmentDetails1Async(strDealerCode, CutOffDate, ignore, strDealerList, CalledFromSelfBill, bInvoiceAF, bGenerateSB, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetails1Async(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList, bool CalledFromSelfBill, bool bInvoiceAF, bool bGenerateSB, object userState) {
            // Created once per instance for the FromSelfBill statement call.
            if ((this.SelfBillCommissionStatmentDetails1OperationCompleted == null)) {
                // The callback is bound to OnSelfBillCommissionStatmentDetails1OperationCompleted.
                this.SelfBillCommissionStatmentDetails1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetails1OperationCompleted);
            }
            // The three extra flags follow the dealer list in the same order as in the synchronous
            // call.
            this.InvokeAsync("SelfBillCommissionStatmentDetails1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList,
                        CalledFromSelfBill,
                        bInvoiceAF,
                        bGenerateSB}, this.SelfBillCommissionStatmentDetails1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a FromSelfBill call finishes and raises
        /// SelfBillCommissionStatmentDetails1Completed if subscribed.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetails1OperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetails1Completed != null)) {
                // Unpacks the base class's completion arguments.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args carry the byte result; errors reach the handler through Error,
                // not as an exception here.
                this.SelfBillCommissionStatmentDetails1Completed(this, new SelfBillCommissionStatmentDetails1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsAF1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillCommissionStatmentDetailsAF1(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList) {
            // Takes the same four arguments as the first statement details overload but calls the
            // separate AF1 operation and returns a DataSet.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetailsAF1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList});
            // The DataSet is whatever the AF1 operation returns; this client does not check its
            // contents.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsAF1Async(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList) {
            // Delegates with a null userState.
            this.SelfBillCommissionStatmentDetailsAF1Async(strDealerCode, CutOffDate, ignore, strDealerList, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsAF1Async(string strDealerCode, System.DateTime CutOffDate, bool ignore, string strDealerList, object userState) {
            // Lazily creates the AF1 callback and reuses it for later calls.
            if ((this.SelfBillCommissionStatmentDetailsAF1OperationCompleted == null)) {
                // Bound to the AF1 completion handler, so AF1 results raise only the AF1 event.
                this.SelfBillCommissionStatmentDetailsAF1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetailsAF1OperationCompleted);
            }
            // Sends the four values in request order and returns before the response arrives.
            this.InvokeAsync("SelfBillCommissionStatmentDetailsAF1", new object[] {
                        strDealerCode,
                        CutOffDate,
                        ignore,
                        strDealerList}, this.SelfBillCommissionStatmentDetailsAF1OperationCompleted, userState);
        }
        
        /// <summary>
        /// AF1 completion: fires SelfBillCommissionStatmentDetailsAF1Completed only if it has
        /// handlers.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetailsAF1OperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetailsAF1Completed != null)) {
                // Completion data from InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler gets the DataSet, the error or cancel state and its own userState.
                this.SelfBillCommissionStatmentDetailsAF1Completed(this, new SelfBillCommissionStatmentDetailsAF1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsRePrin" +
            "tAF1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillCommissionStatmentDetailsRePrintAF1(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // Reprint lookup keyed by SelfBillID and DealerID as well as the dealer code and
            // cut-off date; it blocks and returns a DataSet.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetailsRePrintAF1", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate});
            // The first result, cast to DataSet; null stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrintAF1Async(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // Null userState overload.
            this.SelfBillCommissionStatmentDetailsRePrintAF1Async(strDealerCode, SelfBillID, DealerID, CutOffDate, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrintAF1Async(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, object userState) {
            // Callback created on the first async AF1 reprint call and then reused.
            if ((this.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted == null)) {
                // Points at OnSelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted.
                this.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted);
            }
            // Argument order: code, self bill ID, dealer ID, cut-off date, the same as in the
            // blocking call.
            this.InvokeAsync("SelfBillCommissionStatmentDetailsRePrintAF1", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate}, this.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the AF1 reprint; without a subscriber the result is dropped.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetailsRePrintAF1Completed != null)) {
                // Base class completion arguments.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards result, error, cancel flag and userState to the typed args.
                this.SelfBillCommissionStatmentDetailsRePrintAF1Completed(this, new SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsRePrin" +
            "tWithAF", RequestElementName="SelfBillCommissionStatmentDetailsRePrintWithAF", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SelfBillCommissionStatmentDetailsRePrintWithAFResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsRePrintWithAFResult")]
        public System.Data.DataSet SelfBillCommissionStatmentDetailsRePrint(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, bool CalledFromSelfBill, bool bInvoiceAF) {
            // This six-argument overload has no MessageName, so Invoke finds it by its own C#
            // name, while the four-argument overload uses
            // "SelfBillCommissionStatmentDetailsRePrint1". Swapping these two strings would send
            // the arguments with the other overload's message; the wire element here is
            // SelfBillCommissionStatmentDetailsRePrintWithAF.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetailsRePrint", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate,
                        CalledFromSelfBill,
                        bInvoiceAF});
            // Returns the WithAF reprint result as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrintAsync(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, bool CalledFromSelfBill, bool bInvoiceAF) {
            // Passes null as userState to the seven-argument form.
            this.SelfBillCommissionStatmentDetailsRePrintAsync(strDealerCode, SelfBillID, DealerID, CutOffDate, CalledFromSelfBill, bInvoiceAF, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrintAsync(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, bool CalledFromSelfBill, bool bInvoiceAF, object userState) {
            // Lazily created callback for the WithAF reprint.
            if ((this.SelfBillCommissionStatmentDetailsRePrintOperationCompleted == null)) {
                // Bound to the handler that raises
                // SelfBillCommissionStatmentDetailsRePrintCompleted.
                this.SelfBillCommissionStatmentDetailsRePrintOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetailsRePrintOperationCompleted);
            }
            // The six values keep the order of the synchronous call, with the two flags last.
            this.InvokeAsync("SelfBillCommissionStatmentDetailsRePrint", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate,
                        CalledFromSelfBill,
                        bInvoiceAF}, this.SelfBillCommissionStatmentDetailsRePrintOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the WithAF reprint event only when handlers exist.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetailsRePrintOperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetailsRePrintCompleted != null)) {
                // Completion data produced by the base class.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler has to check Error and Cancelled before using the DataSet.
                this.SelfBillCommissionStatmentDetailsRePrintCompleted(this, new SelfBillCommissionStatmentDetailsRePrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="SelfBillCommissionStatmentDetailsRePrint1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsRePrin" +
            "t", RequestElementName="SelfBillCommissionStatmentDetailsRePrint", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SelfBillCommissionStatmentDetailsRePrintResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsRePrintResult")]
        public System.Data.DataSet SelfBillCommissionStatmentDetailsRePrint(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // "SelfBillCommissionStatmentDetailsRePrint1" is this overload's MessageName, but on
            // the wire its request element is SelfBillCommissionStatmentDetailsRePrint, the same
            // C# name the six-argument overload uses.
            object[] results = this.Invoke("SelfBillCommissionStatmentDetailsRePrint1", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate});
            // DataSet from the SelfBillCommissionStatmentDetailsRePrintResult element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrint1Async(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // Null userState shorthand.
            this.SelfBillCommissionStatmentDetailsRePrint1Async(strDealerCode, SelfBillID, DealerID, CutOffDate, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentDetailsRePrint1Async(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, object userState) {
            // The callback for the four-argument reprint is created once per instance.
            if ((this.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted == null)) {
                // Bound to OnSelfBillCommissionStatmentDetailsRePrint1OperationCompleted, kept
                // apart from the WithAF reprint's handler.
                this.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentDetailsRePrint1OperationCompleted);
            }
            // Sends the four values under the "SelfBillCommissionStatmentDetailsRePrint1" message
            // name, matching the blocking call.
            this.InvokeAsync("SelfBillCommissionStatmentDetailsRePrint1", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate}, this.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires SelfBillCommissionStatmentDetailsRePrint1Completed only if it is subscribed.
        /// </summary>
        private void OnSelfBillCommissionStatmentDetailsRePrint1OperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentDetailsRePrint1Completed != null)) {
                // Completion data from InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the DataSet and the call state to the handler.
                this.SelfBillCommissionStatmentDetailsRePrint1Completed(this, new SelfBillCommissionStatmentDetailsRePrint1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentElementDetailsRePrint", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillCommissionStatmentElementDetailsRePrint(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // Takes the same four keys as the reprint calls but asks the element details
            // operation; it blocks and returns a DataSet.
            object[] results = this.Invoke("SelfBillCommissionStatmentElementDetailsRePrint", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate});
            // Casts the first result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentElementDetailsRePrintAsync(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate) {
            // Calls the five-argument overload with a null userState.
            this.SelfBillCommissionStatmentElementDetailsRePrintAsync(strDealerCode, SelfBillID, DealerID, CutOffDate, null);
        }
        
        /// <remarks/>
        public void SelfBillCommissionStatmentElementDetailsRePrintAsync(string strDealerCode, int SelfBillID, int DealerID, System.DateTime CutOffDate, object userState) {
            // One-time creation of the element details callback.
            if ((this.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted == null)) {
                // Bound to the element details completion handler.
                this.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillCommissionStatmentElementDetailsRePrintOperationCompleted);
            }
            // The four values go out in request order.
            this.InvokeAsync("SelfBillCommissionStatmentElementDetailsRePrint", new object[] {
                        strDealerCode,
                        SelfBillID,
                        DealerID,
                        CutOffDate}, this.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SelfBillCommissionStatmentElementDetailsRePrintCompleted when it has handlers.
        /// </summary>
        private void OnSelfBillCommissionStatmentElementDetailsRePrintOperationCompleted(object arg) {
            if ((this.SelfBillCommissionStatmentElementDetailsRePrintCompleted != null)) {
                // Unpacks the base class's completion arguments.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the DataSet, the error, the cancel flag and the userState.
                this.SelfBillCommissionStatmentElementDetailsRePrintCompleted(this, new SelfBillCommissionStatmentElementDetailsRePrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateLock", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DBUpdateLock(bool blLockUpdate, string strDealerCode) {
            // Sends blLockUpdate and the dealer code and blocks for a boolean reply whose meaning
            // is set by the service; SOAP faults and transport errors are thrown, not returned as
            // false.
            object[] results = this.Invoke("DBUpdateLock", new object[] {
                        blLockUpdate,
                        strDealerCode});
            // This is an unboxing cast, so a null first result would throw NullReferenceException
            // instead of returning false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void DBUpdateLockAsync(bool blLockUpdate, string strDealerCode) {
            // Forwards with a null userState.
            this.DBUpdateLockAsync(blLockUpdate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DBUpdateLockAsync(bool blLockUpdate, string strDealerCode, object userState) {
            // The lock operation's callback is created only on the first async call.
            if ((this.DBUpdateLockOperationCompleted == null)) {
                // Bound to OnDBUpdateLockOperationCompleted, which handles only lock completions.
                this.DBUpdateLockOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBUpdateLockOperationCompleted);
            }
            // Sends the flag and dealer code in request order and returns at once; the boolean
            // result arrives only through the completion callback.
            this.InvokeAsync("DBUpdateLock", new object[] {
                        blLockUpdate,
                        strDealerCode}, this.DBUpdateLockOperationCompleted, userState);
        }
    }
}
