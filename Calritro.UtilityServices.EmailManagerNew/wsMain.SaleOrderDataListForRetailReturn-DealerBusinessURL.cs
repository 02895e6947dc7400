/*
 * A partial SOAP client class that exposes remote sale-order, retail initialisation,
 * database-update and dealer lookup operations, most of which also send a dealer code string. Each
 * operation has a blocking method, which packs its arguments into an object array, calls Invoke
 * and casts the reply slots back out, plus an asynchronous pair. The pair lazily caches a
 * SendOrPostCallback in a per-operation field, starts InvokeAsync, and later routes the raw
 * completion through a private handler that raises that operation's typed Completed event. The
 * callback fields and events are per-instance state shared by every async call to the same
 * operation. Subscribe to an event before starting its async call, because results that arrive
 * with no subscriber are dropped.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Convenience overload that forwards with a null userState, so the completion event cannot
        /// tell this call apart from any other call started the same way.
        /// </summary>
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleInitialDataByteListAsync(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode) {
            // Delegating here keeps callback setup and InvokeAsync in one place, so changes to the
            // four-argument overload apply to both entry points.
            this.SaleInitialDataByteListAsync(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleInitialDataByteListAsync(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode, object userState) {
            // The callback delegate is built only on the first async call and cached. Every later
            // call of this operation reuses the same instance, and the field must be non-null
            // before it is handed to InvokeAsync.
            if ((this.SaleInitialDataByteListOperationCompleted == null)) {
                this.SaleInitialDataByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleInitialDataByteListOperationCompleted);
            }
            // InvokeAsync returns at once. The serializer maps array positions to the web method's
            // parameters, so the order CountryID, SiteID, ProductID, ActiveOnly, strDealerCode
            // must not change.
            this.InvokeAsync("SaleInitialDataByteList", new object[] {
                        CountryID,
                        SiteID,
                        ProductID,
                        ActiveOnly,
                        strDealerCode}, this.SaleInitialDataByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call finishes. InvokeAsync posts it through the
        /// synchronization context captured at start, so in a UI application it runs on the thread
        /// that began the call.
        /// </summary>
        private void OnSaleInitialDataByteListOperationCompleted(object arg) {
            // Without a subscriber, the result, any error and the cancellation flag are discarded
            // with nothing raised.
            if ((this.SaleInitialDataByteListCompleted != null)) {
                // InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                // what the protocol passes in.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The whole Results array is forwarded along with Error and Cancelled, so
                // subscribers should check Error and Cancelled before reading the returned value.
                this.SaleInitialDataByteListCompleted(this, new SaleInitialDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The first attribute argument is the SOAPAction header value. Literal use with Wrapped
        /// style puts one child element per parameter, in declaration order, inside an element
        /// named after the operation. The call blocks the caller until the reply arrives or the
        /// proxy's Timeout expires.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForRetailReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDataListForRetailReturn(int SaleOrderID, bool bShowRetailReturn, string strDealerCode) {
            // A fault returned by the service surfaces here as a SoapException, and transport
            // failures surface as a WebException. Neither is caught in this method.
            object[] results = this.Invoke("SaleOrderDataListForRetailReturn", new object[] {
                        SaleOrderID,
                        bShowRetailReturn,
                        strDealerCode});
            // Slot 0 always holds the operation's return value, deserialized from the XML reply
            // into a DataSet. If the reply carries no DataSet, the cast yields null rather than
            // throwing, so callers should check for null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState. Use the four-argument overload to tag concurrent calls.
        /// </summary>
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListForRetailReturnAsync(int SaleOrderID, bool bShowRetailReturn, string strDealerCode) {
            this.SaleOrderDataListForRetailReturnAsync(SaleOrderID, bShowRetailReturn, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListForRetailReturnAsync(int SaleOrderID, bool bShowRetailReturn, string strDealerCode, object userState) {
            // Lazy one-time creation, as for every other operation. The cached delegate always
            // points at OnSaleOrderDataListForRetailReturnOperationCompleted.
            if ((this.SaleOrderDataListForRetailReturnOperationCompleted == null)) {
                this.SaleOrderDataListForRetailReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataListForRetailReturnOperationCompleted);
            }
            // The userState object travels with the call unchanged and comes back in the
            // completion event args. It is also the key that CancelAsync uses to cancel this
            // particular call.
            this.InvokeAsync("SaleOrderDataListForRetailReturn", new object[] {
                        SaleOrderID,
                        bShowRetailReturn,
                        strDealerCode}, this.SaleOrderDataListForRetailReturnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderDataListForRetailReturnCompleted. If the event has no subscriber, the
        /// DataSet is lost.
        /// </summary>
        private void OnSaleOrderDataListForRetailReturnOperationCompleted(object arg) {
            if ((this.SaleOrderDataListForRetailReturnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The sender passed to subscribers is this proxy instance, so one handler can
                // serve several proxies by inspecting sender.
                this.SaleOrderDataListForRetailReturnCompleted(this, new SaleOrderDataListForRetailReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute marks the result as base64Binary, so the bytes travel as base64
        /// text and are decoded on receipt. Base64 needs 4 characters for every 3 bytes, so a
        /// 3000-byte payload takes 4000 characters in the XML.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderDataByteList(int SaleOrderID, string strDealerCode) {
            // Sends the same two values as SaleOrderDataList, in the same order, but asks for the
            // byte-array form of the data.
            object[] results = this.Invoke("SaleOrderDataByteList", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // The decoded bytes are returned as-is. Any structure inside them is left for the
            // caller to interpret.
            return ((byte[])(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataByteListAsync(int SaleOrderID, string strDealerCode) {
            // A null userState here means CancelAsync cannot single out this call by its state
            // object.
            this.SaleOrderDataByteListAsync(SaleOrderID, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataByteListAsync(int SaleOrderID, string strDealerCode, object userState) {
            // This callback field belongs to the two-argument byte-list operation only. The
            // three-argument overload keeps its own field and event.
            if ((this.SaleOrderDataByteListOperationCompleted == null)) {
                this.SaleOrderDataByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataByteListOperationCompleted);
            }
            // The array holds exactly the two values the wrapped request expects. Adding or
            // removing an element would desynchronise it from the parameter list.
            this.InvokeAsync("SaleOrderDataByteList", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.SaleOrderDataByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion in SaleOrderDataByteListCompletedEventArgs, whose Results slot 0
        /// holds the decoded byte array.
        /// </summary>
        private void OnSaleOrderDataByteListOperationCompleted(object arg) {
            if ((this.SaleOrderDataByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataByteListCompleted(this, new SaleOrderDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns the sale order as a DataSet. Its two-argument signature is the base overload
        /// beside the three-argument ChannelID variant declared further down.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDataList(int SaleOrderID, string strDealerCode) {
            // Blocks until the reply arrives. SaleOrderID is sent as an xsd int and strDealerCode
            // as a string element.
            object[] results = this.Invoke("SaleOrderDataList", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // Unlike the byte-array variant, the reply is rebuilt into a DataSet with tables and
            // schema, so no decoding is left to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListAsync(int SaleOrderID, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.SaleOrderDataListAsync(SaleOrderID, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListAsync(int SaleOrderID, string strDealerCode, object userState) {
            // The cached callback is shared by all outstanding SaleOrderDataList calls on this
            // instance. The calls are distinguished only by their userState.
            if ((this.SaleOrderDataListOperationCompleted == null)) {
                this.SaleOrderDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataListOperationCompleted);
            }
            // The operation name string must match the one the synchronous method passes to
            // Invoke, so both reach the same server method.
            this.InvokeAsync("SaleOrderDataList", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.SaleOrderDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderDataListCompleted, passing the Results array through unchanged.
        /// </summary>
        private void OnSaleOrderDataListOperationCompleted(object arg) {
            if ((this.SaleOrderDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataListCompleted(this, new SaleOrderDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Adds a boolean flag between the order id and the dealer code. Booleans are written as
        /// xsd boolean, so true travels as true.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForB2BConnecting", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDataListForB2BConnecting(int SaleOrderID, bool bForB2BConnecting, string strDealerCode) {
            // Argument order SaleOrderID, bForB2BConnecting, strDealerCode has to match the
            // service's parameter order.
            object[] results = this.Invoke("SaleOrderDataListForB2BConnecting", new object[] {
                        SaleOrderID,
                        bForB2BConnecting,
                        strDealerCode});
            // The DataSet sits in slot 0. A null reply gives a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListForB2BConnectingAsync(int SaleOrderID, bool bForB2BConnecting, string strDealerCode) {
            // Null userState forwarding overload.
            this.SaleOrderDataListForB2BConnectingAsync(SaleOrderID, bForB2BConnecting, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataListForB2BConnectingAsync(int SaleOrderID, bool bForB2BConnecting, string strDealerCode, object userState) {
            // Lazy callback creation, reused for every SaleOrderDataListForB2BConnecting async
            // call.
            if ((this.SaleOrderDataListForB2BConnectingOperationCompleted == null)) {
                this.SaleOrderDataListForB2BConnectingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataListForB2BConnectingOperationCompleted);
            }
            // Returns immediately. The DataSet arrives later through
            // SaleOrderDataListForB2BConnectingCompleted.
            this.InvokeAsync("SaleOrderDataListForB2BConnecting", new object[] {
                        SaleOrderID,
                        bForB2BConnecting,
                        strDealerCode}, this.SaleOrderDataListForB2BConnectingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the protocol's completion args into the operation-specific args type before
        /// raising the event.
        /// </summary>
        private void OnSaleOrderDataListForB2BConnectingOperationCompleted(object arg) {
            if ((this.SaleOrderDataListForB2BConnectingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataListForB2BConnectingCompleted(this, new SaleOrderDataListForB2BConnectingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// C# allows two methods named SaleOrderDataByteList, but a SOAP service needs distinct
        /// message names. MessageName gives this overload its own name, and RequestElementName and
        /// ResponseElementName fix the element names actually written to and read from the XML.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderDataByteList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataByteListWithoutTra" +
            "ckables", RequestElementName="SaleOrderDataByteListWithoutTrackables", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderDataByteListWithoutTrackablesResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderDataByteListWithoutTrackablesResult", DataType="base64Binary")]
        public byte[] SaleOrderDataByteList(int SaleOrderID, string strDealerCode, int ChannelID) {
            // The name passed to Invoke is the MessageName, not the C# method name. That is how
            // the proxy selects this overload's metadata, so the two names have to stay identical.
            object[] results = this.Invoke("SaleOrderDataByteList1", new object[] {
                        SaleOrderID,
                        strDealerCode,
                        ChannelID});
            // Slot 0 holds the decoded bytes, just as in the two-argument overload.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// The async pair uses the message name with its suffix, so its callback field and
        /// completion event are kept apart from the two-argument overload's.
        /// </summary>
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataByteList1Async(int SaleOrderID, string strDealerCode, int ChannelID) {
            this.SaleOrderDataByteList1Async(SaleOrderID, strDealerCode, ChannelID, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataByteList1Async(int SaleOrderID, string strDealerCode, int ChannelID, object userState) {
            // This field is separate from SaleOrderDataByteListOperationCompleted, so completions
            // of the two overloads never reach each other's events.
            if ((this.SaleOrderDataByteList1OperationCompleted == null)) {
                this.SaleOrderDataByteList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataByteList1OperationCompleted);
            }
            // Three values in order SaleOrderID, strDealerCode, ChannelID. ChannelID is the extra
            // value this message carries over the two-argument form.
            this.InvokeAsync("SaleOrderDataByteList1", new object[] {
                        SaleOrderID,
                        strDealerCode,
                        ChannelID}, this.SaleOrderDataByteList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderDataByteList1Completed, not SaleOrderDataByteListCompleted.
        /// </summary>
        private void OnSaleOrderDataByteList1OperationCompleted(object arg) {
            if ((this.SaleOrderDataByteList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataByteList1Completed(this, new SaleOrderDataByteList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same overloading arrangement as the byte-list variant. The wire element names are
        /// replaced, and MessageName keeps the C# overload distinct.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListWithoutTrackabl" +
            "es", RequestElementName="SaleOrderDataListWithoutTrackables", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderDataListWithoutTrackablesResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderDataList1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderDataListWithoutTrackablesResult")]
        public System.Data.DataSet SaleOrderDataList(int SaleOrderID, string strDealerCode, int ChannelID) {
            // Invoke must use the MessageName so that the three-argument metadata is selected over
            // the two-argument one.
            object[] results = this.Invoke("SaleOrderDataList1", new object[] {
                        SaleOrderID,
                        strDealerCode,
                        ChannelID});
            // Returns the DataSet from slot 0. Null in the reply gives null here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataList1Async(int SaleOrderID, string strDealerCode, int ChannelID) {
            // Forwards with a null userState.
            this.SaleOrderDataList1Async(SaleOrderID, strDealerCode, ChannelID, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void SaleOrderDataList1Async(int SaleOrderID, string strDealerCode, int ChannelID, object userState) {
            // Lazy cache for the three-argument DataSet overload's callback.
            if ((this.SaleOrderDataList1OperationCompleted == null)) {
                this.SaleOrderDataList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDataList1OperationCompleted);
            }
            // The name string and array length must agree with the MessageName-based metadata, or
            // the request cannot be matched.
            this.InvokeAsync("SaleOrderDataList1", new object[] {
                        SaleOrderID,
                        strDealerCode,
                        ChannelID}, this.SaleOrderDataList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderDataList1Completed with the reply repackaged into its typed args.
        /// </summary>
        private void OnSaleOrderDataList1OperationCompleted(object arg) {
            if ((this.SaleOrderDataList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDataList1Completed(this, new SaleOrderDataList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The first of the retail initialisation operations. Each takes EmployeeID, SiteID,
        /// ApplicationId and strDealerCode in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InitialisationRetailList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Blocks until the service replies. A fault or timeout throws and nothing is returned.
            object[] results = this.Invoke("InitialisationRetailList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // A DataSet or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Null userState convenience overload.
            this.InitialisationRetailListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // Cached once, then reused.
            if ((this.InitialisationRetailListOperationCompleted == null)) {
                this.InitialisationRetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitialisationRetailListOperationCompleted);
            }
            // Sends the four values in the order the service expects, then returns before the
            // reply arrives.
            this.InvokeAsync("InitialisationRetailList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitialisationRetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InitialisationRetailListCompleted. The result is dropped if nobody has
        /// subscribed.
        /// </summary>
        private void OnInitialisationRetailListOperationCompleted(object arg) {
            if ((this.InitialisationRetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InitialisationRetailListCompleted(this, new InitialisationRetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same four inputs as InitialisationRetailList, sent to the primary-list operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailPrimaryList" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InitialisationRetailPrimaryList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // The argument order is identical to the other initialisation calls, so a shared
            // caller can pass the same four values.
            object[] results = this.Invoke("InitialisationRetailPrimaryList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // Slot 0 DataSet, null when the reply holds none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailPrimaryListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Forwards with null userState.
            this.InitialisationRetailPrimaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailPrimaryListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // Lazily created callback for the primary-list operation.
            if ((this.InitialisationRetailPrimaryListOperationCompleted == null)) {
                this.InitialisationRetailPrimaryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitialisationRetailPrimaryListOperationCompleted);
            }
            // The reply is delivered through InitialisationRetailPrimaryListCompleted.
            this.InvokeAsync("InitialisationRetailPrimaryList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitialisationRetailPrimaryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed completion for the primary-list DataSet.
        /// </summary>
        private void OnInitialisationRetailPrimaryListOperationCompleted(object arg) {
            if ((this.InitialisationRetailPrimaryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InitialisationRetailPrimaryListCompleted(this, new InitialisationRetailPrimaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Byte-array form of the primary list. The base64Binary marking means the reply text is
        /// decoded into raw bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailPrimaryByteL" +
            "ist", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InitialisationRetailPrimaryByteList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Same four inputs as the DataSet form.
            object[] results = this.Invoke("InitialisationRetailPrimaryByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // Raw decoded bytes, or null if the reply holds no result.
            return ((byte[])(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailPrimaryByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Null userState overload.
            this.InitialisationRetailPrimaryByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailPrimaryByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // Separate cached callback, distinct from the DataSet primary-list one.
            if ((this.InitialisationRetailPrimaryByteListOperationCompleted == null)) {
                this.InitialisationRetailPrimaryByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitialisationRetailPrimaryByteListOperationCompleted);
            }
            // Returns at once. The decoded bytes come back through
            // InitialisationRetailPrimaryByteListCompleted.
            this.InvokeAsync("InitialisationRetailPrimaryByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitialisationRetailPrimaryByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the primary byte-list event with the full Results array.
        /// </summary>
        private void OnInitialisationRetailPrimaryByteListOperationCompleted(object arg) {
            if ((this.InitialisationRetailPrimaryByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InitialisationRetailPrimaryByteListCompleted(this, new InitialisationRetailPrimaryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Secondary counterpart of the primary list, taking the same four inputs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailSecondaryLi" +
            "st", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InitialisationRetailSecondaryList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Blocks, and throws on a fault or transport error.
            object[] results = this.Invoke("InitialisationRetailSecondaryList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // DataSet from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailSecondaryListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Null userState overload.
            this.InitialisationRetailSecondaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailSecondaryListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // One cached callback for all secondary-list async calls on this instance.
            if ((this.InitialisationRetailSecondaryListOperationCompleted == null)) {
                this.InitialisationRetailSecondaryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitialisationRetailSecondaryListOperationCompleted);
            }
            // Results arrive through InitialisationRetailSecondaryListCompleted.
            this.InvokeAsync("InitialisationRetailSecondaryList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitialisationRetailSecondaryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed completion for the secondary DataSet.
        /// </summary>
        private void OnInitialisationRetailSecondaryListOperationCompleted(object arg) {
            if ((this.InitialisationRetailSecondaryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InitialisationRetailSecondaryListCompleted(this, new InitialisationRetailSecondaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Byte-array secondary list, returned as base64 text and decoded.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailSecondaryBy" +
            "teList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InitialisationRetailSecondaryByteList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Same argument order as every other initialisation call.
            object[] results = this.Invoke("InitialisationRetailSecondaryByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // Raw bytes, or null.
            return ((byte[])(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailSecondaryByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Null userState overload.
            this.InitialisationRetailSecondaryByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void InitialisationRetailSecondaryByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // Lazily cached callback for this operation only.
            if ((this.InitialisationRetailSecondaryByteListOperationCompleted == null)) {
                this.InitialisationRetailSecondaryByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitialisationRetailSecondaryByteListOperationCompleted);
            }
            // Starts the call and returns immediately.
            this.InvokeAsync("InitialisationRetailSecondaryByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitialisationRetailSecondaryByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InitialisationRetailSecondaryByteListCompleted.
        /// </summary>
        private void OnInitialisationRetailSecondaryByteListOperationCompleted(object arg) {
            if ((this.InitialisationRetailSecondaryByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InitialisationRetailSecondaryByteListCompleted(this, new InitialisationRetailSecondaryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Both ref parameters are sent to the service with their current values and overwritten
        /// with the values in the reply. The reply therefore carries three slots: the string array
        /// at 0, then the ref values in declaration order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBReadNewUpdates", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] DBReadNewUpdates(int intCurrentVersion, ref int intLatestVersion, ref string strLatestVersionDescription) {
            // The caller's present intLatestVersion and strLatestVersionDescription are serialized
            // into the request alongside intCurrentVersion.
            object[] results = this.Invoke("DBReadNewUpdates", new object[] {
                        intCurrentVersion,
                        intLatestVersion,
                        strLatestVersionDescription});
            // Slot 1 is the first ref parameter. For example, a caller passing intLatestVersion 0
            // gets 12 back if the reply carries 12. Unboxing a missing value throws
            // NullReferenceException, and a non-int value throws InvalidCastException.
            intLatestVersion = ((int)(results[1]));
            // If this cast throws, intLatestVersion has already been overwritten, so the caller
            // can see one ref value updated and the other not.
            strLatestVersionDescription = ((string)(results[2]));
            // The return value is read last, after both ref parameters have been assigned.
            return ((string[])(results[0]));
        }
        
        /// <summary>
        /// The async form takes the values by value. Updated values come back only inside the
        /// completion event's Results array, at the same slots as in the synchronous method.
        /// </summary>
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBReadNewUpdatesAsync(int intCurrentVersion, int intLatestVersion, string strLatestVersionDescription) {
            this.DBReadNewUpdatesAsync(intCurrentVersion, intLatestVersion, strLatestVersionDescription, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBReadNewUpdatesAsync(int intCurrentVersion, int intLatestVersion, string strLatestVersionDescription, object userState) {
            // Cached callback for DBReadNewUpdates async calls.
            if ((this.DBReadNewUpdatesOperationCompleted == null)) {
                this.DBReadNewUpdatesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBReadNewUpdatesOperationCompleted);
            }
            // The ref values are sent as plain inputs. The caller's variables are never written by
            // the async path.
            this.InvokeAsync("DBReadNewUpdates", new object[] {
                        intCurrentVersion,
                        intLatestVersion,
                        strLatestVersionDescription}, this.DBReadNewUpdatesOperationCompleted, userState);
        }
        
        /// <summary>
        /// The completion args receive all three result slots, so the updated version and
        /// description can be read there.
        /// </summary>
        private void OnDBReadNewUpdatesOperationCompleted(object arg) {
            if ((this.DBReadNewUpdatesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DBReadNewUpdatesCompleted(this, new DBReadNewUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The boolean result sits in slot 0, and the ref bIsMandatory value is returned in slot 1.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateAvailable", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DBUpdateAvailable(ref bool bIsMandatory, string strDealerCode) {
            // bIsMandatory is sent with its current value before being replaced by the reply's
            // value.
            object[] results = this.Invoke("DBUpdateAvailable", new object[] {
                        bIsMandatory,
                        strDealerCode});
            // Unboxing throws if slot 1 is missing or not a bool, before the return value is read.
            bIsMandatory = ((bool)(results[1]));
            // Returns the slot 0 boolean. A missing value throws rather than yielding false.
            return ((bool)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBUpdateAvailableAsync(bool bIsMandatory, string strDealerCode) {
            // Null userState overload.
            this.DBUpdateAvailableAsync(bIsMandatory, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBUpdateAvailableAsync(bool bIsMandatory, string strDealerCode, object userState) {
            // Lazily cached callback for DBUpdateAvailable.
            if ((this.DBUpdateAvailableOperationCompleted == null)) {
                this.DBUpdateAvailableOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBUpdateAvailableOperationCompleted);
            }
            // bIsMandatory is sent by value, and any updated flag arrives only in the completion
            // Results.
            this.InvokeAsync("DBUpdateAvailable", new object[] {
                        bIsMandatory,
                        strDealerCode}, this.DBUpdateAvailableOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DBUpdateAvailableCompleted with both result slots.
        /// </summary>
        private void OnDBUpdateAvailableOperationCompleted(object arg) {
            if ((this.DBUpdateAvailableCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DBUpdateAvailableCompleted(this, new DBUpdateAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends DBUpdateAvailable with a ref DataSet. Slot 0 is the boolean result, slot 1 the
        /// mandatory flag and slot 2 the dealer details.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateAvailableWithDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DBUpdateAvailableWithDetails(ref bool bIsMandatory, ref System.Data.DataSet dsDealerDetails, string strDealerCode) {
            // The caller's current DataSet, or null, is serialized into the request together with
            // the flag and dealer code.
            object[] results = this.Invoke("DBUpdateAvailableWithDetails", new object[] {
                        bIsMandatory,
                        dsDealerDetails,
                        strDealerCode});
            // The flag is assigned before the DataSet. If the DataSet cast then throws, only the
            // flag has changed.
            bIsMandatory = ((bool)(results[1]));
            // The caller's reference is replaced by the DataSet deserialized from the reply, not
            // filled in place. Any other reference to the old DataSet keeps its old contents.
            dsDealerDetails = ((System.Data.DataSet)(results[2]));
            // The boolean result from slot 0.
            return ((bool)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBUpdateAvailableWithDetailsAsync(bool bIsMandatory, System.Data.DataSet dsDealerDetails, string strDealerCode) {
            // Null userState overload.
            this.DBUpdateAvailableWithDetailsAsync(bIsMandatory, dsDealerDetails, strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DBUpdateAvailableWithDetailsAsync(bool bIsMandatory, System.Data.DataSet dsDealerDetails, string strDealerCode, object userState) {
            // Lazily cached callback for the detailed update check.
            if ((this.DBUpdateAvailableWithDetailsOperationCompleted == null)) {
                this.DBUpdateAvailableWithDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBUpdateAvailableWithDetailsOperationCompleted);
            }
            // The DataSet is sent by value, and the returned details are available only through
            // the completion Results.
            this.InvokeAsync("DBUpdateAvailableWithDetails", new object[] {
                        bIsMandatory,
                        dsDealerDetails,
                        strDealerCode}, this.DBUpdateAvailableWithDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DBUpdateAvailableWithDetailsCompleted with all three slots.
        /// </summary>
        private void OnDBUpdateAvailableWithDetailsOperationCompleted(object arg) {
            if ((this.DBUpdateAvailableWithDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DBUpdateAvailableWithDetailsCompleted(this, new DBUpdateAvailableWithDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerBusinessURL", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerBusinessURL(string strDealerCode) {
            // The request contains a single element for strDealerCode.
            object[] results = this.Invoke("DealerBusinessURL", new object[] {
                        strDealerCode});
            // DataSet from slot 0, null if the reply holds none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DealerBusinessURLAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.DealerBusinessURLAsync(strDealerCode, null);
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        public void DealerBusinessURLAsync(string strDealerCode, object userState) {
            // Lazily cached callback for DealerBusinessURL.
            if ((this.DealerBusinessURLOperationCompleted == null)) {
                this.DealerBusinessURLOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerBusinessURLOperationCompleted);
            }
            // Returns at once. The DataSet comes back through DealerBusinessURLCompleted.
            this.InvokeAsync("DealerBusinessURL", new object[] {
                        strDealerCode}, this.DealerBusinessURLOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DealerBusinessURLCompleted if a handler is attached. Otherwise the reply is
        /// discarded.
        /// </summary>
        private void OnDealerBusinessURLOperationCompleted(object arg) {
            if ((this.DealerBusinessURLCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerBusinessURLCompleted(this, new DealerBusinessURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
