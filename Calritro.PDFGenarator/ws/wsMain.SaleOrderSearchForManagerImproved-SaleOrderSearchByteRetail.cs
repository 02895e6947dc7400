/*
 * Calls a set of remote sale-order search operations over HTTP as SOAP requests. Each operation
 * has a blocking method, a pair of asynchronous starter overloads, or both. Blocking methods pack
 * their arguments into an object array in signature order, pass it to the base class Invoke with
 * the operation's message name, and cast the first element of the returned array to a DataSet or a
 * byte array. Asynchronous starters lazily create one cached SendOrPostCallback per operation and
 * pass the same kind of argument array to InvokeAsync; when the base class posts completion back,
 * the matching private handler rewraps the InvokeCompletedEventArgs and raises the public
 * Completed event. These members share only the cached callback fields and the events, and the
 * only ordering they need is that a handler be attached before the response arrives.
 */
namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;

    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Starts null and is assigned on the first SaleOrderSearchForManagerByteWithTypeAsync
        /// call, so every later call of that operation reuses the same delegate instead of
        /// allocating a new one per request.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerByteWithTypeOperationCompleted;
        
        /// <summary>
        /// Cached callback for the eight-argument SaleOrderSearchForManagerImprovedAsync, created
        /// lazily on its first use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedOperationCompleted;
        
        /// <summary>
        /// Cached callback for the eight-argument byte-returning search, filled in by
        /// SaleOrderSearchForManagerImprovedByteAsync on first call.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByteOperationCompleted;
        
        /// <summary>
        /// Cached callback for the eleven-argument DataSet search sent under message name
        /// SaleOrderSearchForManagerImproved1.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImproved1OperationCompleted;
        
        /// <summary>
        /// Cached callback for the ten-argument byte search sent under message name
        /// SaleOrderSearchForManagerImprovedByte1.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByte1OperationCompleted;
        
        /// <summary>
        /// Cached callback for the eleven-argument byte search sent under message name
        /// SaleOrderSearchForManagerImprovedByte2.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByte2OperationCompleted;
        
        /// <summary>
        /// Cached callback for SingleInvoiceSaleOrderSearchAsync, assigned once and then reused.
        /// </summary>
        private System.Threading.SendOrPostCallback SingleInvoiceSaleOrderSearchOperationCompleted;
        
        /// <summary>
        /// Cached callback for the twelve-argument SaleOrderSearchByteAsync.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchByteOperationCompleted;
        
        /// <summary>
        /// Cached callback for the thirteen-argument SaleOrderSearchByteRetailAsync.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchByteRetailOperationCompleted;
        
        /// <summary>
        /// Raised through the synchronization context captured when InvokeAsync started the call,
        /// and only if a handler is attached when the response arrives; with no subscriber the
        /// result and any error are discarded without notice.
        /// </summary>
        public event SaleOrderSearchForManagerByteWithTypeCompletedEventHandler SaleOrderSearchForManagerByteWithTypeCompleted;
        
        /// <summary>
        /// Carries the outcome of the eight-argument DataSet search started by
        /// SaleOrderSearchForManagerImprovedAsync.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedCompletedEventHandler SaleOrderSearchForManagerImprovedCompleted;
        
        /// <summary>
        /// Carries the outcome of the eight-argument byte search started by
        /// SaleOrderSearchForManagerImprovedByteAsync.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedByteCompletedEventHandler SaleOrderSearchForManagerImprovedByteCompleted;
        
        /// <summary>
        /// Carries the outcome of the eleven-argument DataSet search, which is kept apart from the
        /// eight-argument operation's event even though both blocking methods share a C# name.
        /// </summary>
        public event SaleOrderSearchForManagerImproved1CompletedEventHandler SaleOrderSearchForManagerImproved1Completed;
        
        /// <summary>
        /// Carries the outcome of the ten-argument byte search started by
        /// SaleOrderSearchForManagerImprovedByte1Async.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedByte1CompletedEventHandler SaleOrderSearchForManagerImprovedByte1Completed;
        
        /// <summary>
        /// Carries the outcome of the eleven-argument byte search started by
        /// SaleOrderSearchForManagerImprovedByte2Async.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedByte2CompletedEventHandler SaleOrderSearchForManagerImprovedByte2Completed;
        
        /// <summary>
        /// Carries the outcome of the seven-argument single-invoice search.
        /// </summary>
        public event SingleInvoiceSaleOrderSearchCompletedEventHandler SingleInvoiceSaleOrderSearchCompleted;
        
        /// <summary>
        /// Carries the outcome of the date-range byte search started by SaleOrderSearchByteAsync.
        /// </summary>
        public event SaleOrderSearchByteCompletedEventHandler SaleOrderSearchByteCompleted;
        
        /// <summary>
        /// Carries the outcome of the retail byte search, the only search here that takes both a
        /// date range and a channel.
        /// </summary>
        public event SaleOrderSearchByteRetailCompletedEventHandler SaleOrderSearchByteRetailCompleted;

        /// <summary>
        /// Starts the search with a null user state, so the completed event carries no token that
        /// tells concurrent calls of this operation apart.
        /// </summary>
        public void SaleOrderSearchForManagerByteWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode) {
            this.SaleOrderSearchForManagerByteWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, null);
        }
        
        /// <summary>
        /// Returns as soon as the request is handed to the base class; the result, an error, or a
        /// cancellation arrives later through SaleOrderSearchForManagerByteWithTypeCompleted.
        /// </summary>
        public void SaleOrderSearchForManagerByteWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, object userState) {
            // Because of this null check only the first call allocates the callback, and every
            // later call of the operation reuses the cached field.
            if ((this.SaleOrderSearchForManagerByteWithTypeOperationCompleted == null)) {
                this.SaleOrderSearchForManagerByteWithTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerByteWithTypeOperationCompleted);
            }
            // The array order must match the operation's parameter order, because the base class
            // maps elements to parameters by position; swapping ChannelID and EmployeeID would
            // still compile but would send each value under the other's element.
            this.InvokeAsync("SaleOrderSearchForManagerByteWithType", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode}, this.SaleOrderSearchForManagerByteWithTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// The base class calls this with an InvokeCompletedEventArgs, which is why the argument is
        /// cast without a type check.
        /// </summary>
        private void OnSaleOrderSearchForManagerByteWithTypeOperationCompleted(object arg) {
            // Skipping the raise when nothing is subscribed avoids a NullReferenceException on the
            // completion thread.
            if ((this.SaleOrderSearchForManagerByteWithTypeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results holds the deserialized return value at index 0, Error is set when the
                // call failed, Cancelled is set when CancelAsync aborted it, and UserState is the
                // token passed when the call was started.
                this.SaleOrderSearchForManagerByteWithTypeCompleted(this, new SaleOrderSearchForManagerByteWithTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SOAP action, request and response namespaces, literal use and wrapped style must
        /// match the service contract exactly; the request element name defaults to the C# method
        /// name because none is given.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImproved", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForManagerImproved(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Invoke blocks the calling thread until the response is parsed; a SOAP fault surfaces
            // as a SoapException and a transport failure as a WebException, so in those cases no
            // value is returned.
            object[] results = this.Invoke("SaleOrderSearchForManagerImproved", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode});
            // Index 0 is the return value because the operation has no out or ref parameters; a
            // null element casts to null rather than throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state to the nine-parameter overload below.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            this.SaleOrderSearchForManagerImprovedAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, null);
        }
        
        /// <summary>
        /// Sends the same eight values as the blocking SaleOrderSearchForManagerImproved, and
        /// reports through SaleOrderSearchForManagerImprovedCompleted instead of returning a
        /// DataSet.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, object userState) {
            // Created only once; every later call reuses the delegate that points at
            // OnSaleOrderSearchForManagerImprovedOperationCompleted.
            if ((this.SaleOrderSearchForManagerImprovedOperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedOperationCompleted);
            }
            // The operation name here must match the blocking method's message name, which
            // defaults to its C# name because no WebMethodAttribute renames it.
            this.InvokeAsync("SaleOrderSearchForManagerImproved", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode}, this.SaleOrderSearchForManagerImprovedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the base class's generic completion arguments into the operation-specific event
        /// arguments expected by handlers of SaleOrderSearchForManagerImprovedCompleted.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForManagerImprovedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForManagerImprovedCompleted(this, new SaleOrderSearchForManagerImprovedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute declares base64Binary, so the serializer decodes the base64 text of
        /// the response element into raw bytes; what those bytes contain is decided by the service.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Same eight arguments in the same order as the DataSet variant, but under the
            // operation name SaleOrderSearchForManagerImprovedByte, so the service returns bytes
            // instead of a dataset.
            object[] results = this.Invoke("SaleOrderSearchForManagerImprovedByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode});
            // If the response element is absent or nil, results[0] is null and the cast returns
            // null, so callers should check for it before reading the length.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state to the overload that takes one.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            this.SaleOrderSearchForManagerImprovedByteAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, null);
        }
        
        /// <summary>
        /// Non-blocking counterpart of the eight-argument byte search; the bytes arrive through
        /// SaleOrderSearchForManagerImprovedByteCompleted.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, object userState) {
            if ((this.SaleOrderSearchForManagerImprovedByteOperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByteOperationCompleted);
            }
            // Completion goes to the cached callback, which runs
            // OnSaleOrderSearchForManagerImprovedByteOperationCompleted.
            this.InvokeAsync("SaleOrderSearchForManagerImprovedByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode}, this.SaleOrderSearchForManagerImprovedByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps Results, Error, Cancelled and UserState unchanged into
        /// SaleOrderSearchForManagerImprovedByteCompletedEventArgs.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForManagerImprovedByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForManagerImprovedByteCompleted(this, new SaleOrderSearchForManagerImprovedByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This overload shares its C# name with the eight-argument one, so WebMethodAttribute
        /// gives it the separate message name SaleOrderSearchForManagerImproved1, while
        /// RequestElementName, ResponseElementName and the return element name put the wire
        /// messages under the WithAddPara names; the action string is split into two literals that
        /// join into one value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedWithAd" +
            "dPara", RequestElementName="SaleOrderSearchForManagerImprovedWithAddPara", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedWithAddParaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImproved1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedWithAddParaResult")]
        public System.Data.DataSet SaleOrderSearchForManagerImproved(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            // The string given to Invoke is the message name SaleOrderSearchForManagerImproved1,
            // not the C# name or the wire element name, because the base class finds the method's
            // SOAP metadata by message name.
            object[] results = this.Invoke("SaleOrderSearchForManagerImproved1", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer,
                        iDealerCategoryID});
            // The dataset is read from the element named
            // SaleOrderSearchForManagerImprovedWithAddParaResult, as set by the return attribute;
            // a null element gives a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state; the suffix 1 in the name keeps this asynchronous pair
        /// separate from the eight-argument SaleOrderSearchForManagerImprovedAsync.
        /// </summary>
        public void SaleOrderSearchForManagerImproved1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            this.SaleOrderSearchForManagerImproved1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, null);
        }
        
        /// <summary>
        /// Sends the eleven values of the longer DataSet search and reports through
        /// SaleOrderSearchForManagerImproved1Completed, not through the eight-argument operation's
        /// event.
        /// </summary>
        public void SaleOrderSearchForManagerImproved1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID, object userState) {
            // Lazily creates the callback for this message name only; the other overload's cached
            // field is separate and unaffected.
            if ((this.SaleOrderSearchForManagerImproved1OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImproved1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImproved1OperationCompleted);
            }
            // The three extra values, sSaleOrderRef, sCustomerDealer and iDealerCategoryID, come
            // after sProductCode, in the same order as in the blocking overload.
            this.InvokeAsync("SaleOrderSearchForManagerImproved1", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer,
                        iDealerCategoryID}, this.SaleOrderSearchForManagerImproved1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderSearchForManagerImproved1Completed with the outcome of the
        /// eleven-argument call, if a handler is attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerImproved1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForManagerImproved1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForManagerImproved1Completed(this, new SaleOrderSearchForManagerImproved1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Second overload of SaleOrderSearchForManagerImprovedByte, with ten parameters and no
        /// iDealerCategoryID; its message name is SaleOrderSearchForManagerImprovedByte1 and its
        /// wire elements use the ByteAddPara names, with the result read as base64 bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByteAd" +
            "dPara", RequestElementName="SaleOrderSearchForManagerImprovedByteAddPara", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedByteAddParaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImprovedByte1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddParaResult", DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer) {
            // Invoked by the message name SaleOrderSearchForManagerImprovedByte1 so that the ten
            // values are matched to this overload's parameter list.
            object[] results = this.Invoke("SaleOrderSearchForManagerImprovedByte1", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer});
            // Returns the decoded bytes from SaleOrderSearchForManagerImprovedByteAddParaResult,
            // or null when that element is absent or nil.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state to the eleven-parameter overload below.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer) {
            this.SaleOrderSearchForManagerImprovedByte1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, null);
        }
        
        /// <summary>
        /// Non-blocking form of the ten-argument byte search; completion is reported through
        /// SaleOrderSearchForManagerImprovedByte1Completed.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, object userState) {
            // Created once on first use and reused for every later ten-argument asynchronous call.
            if ((this.SaleOrderSearchForManagerImprovedByte1OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByte1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByte1OperationCompleted);
            }
            // The argument order mirrors the blocking ten-parameter overload, ending with
            // sCustomerDealer.
            this.InvokeAsync("SaleOrderSearchForManagerImprovedByte1", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer}, this.SaleOrderSearchForManagerImprovedByte1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the generic completion data to handlers of
        /// SaleOrderSearchForManagerImprovedByte1Completed.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByte1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForManagerImprovedByte1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForManagerImprovedByte1Completed(this, new SaleOrderSearchForManagerImprovedByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Third overload of SaleOrderSearchForManagerImprovedByte; the three overloads differ only
        /// in parameter count, eight, ten and eleven, and this one adds iDealerCategoryID under
        /// message name SaleOrderSearchForManagerImprovedByte2 and the ByteAddPara2 wire names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByteAd" +
            "dPara2", RequestElementName="SaleOrderSearchForManagerImprovedByteAddPara2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedByteAddPara2Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImprovedByte2")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddPara2Result", DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            // iDealerCategoryID is the last element, which is the only way this array differs from
            // the ten-argument call.
            object[] results = this.Invoke("SaleOrderSearchForManagerImprovedByte2", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer,
                        iDealerCategoryID});
            // Returns bytes decoded from SaleOrderSearchForManagerImprovedByteAddPara2Result, or
            // null when the element is missing or nil.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte2Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            this.SaleOrderSearchForManagerImprovedByte2Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, null);
        }
        
        /// <summary>
        /// Non-blocking form of the eleven-argument byte search; the outcome is raised on
        /// SaleOrderSearchForManagerImprovedByte2Completed.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte2Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID, object userState) {
            // Assigned only when still null, so concurrent and repeated calls share one callback
            // instance.
            if ((this.SaleOrderSearchForManagerImprovedByte2OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByte2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByte2OperationCompleted);
            }
            // The operation name SaleOrderSearchForManagerImprovedByte2 selects the
            // eleven-parameter metadata, which matches the eleven values passed.
            this.InvokeAsync("SaleOrderSearchForManagerImprovedByte2", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode,
                        sSaleOrderRef,
                        sCustomerDealer,
                        iDealerCategoryID}, this.SaleOrderSearchForManagerImprovedByte2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Rewraps the completion for handlers of SaleOrderSearchForManagerImprovedByte2Completed;
        /// nothing happens when no handler is attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByte2OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForManagerImprovedByte2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForManagerImprovedByte2Completed(this, new SaleOrderSearchForManagerImprovedByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Seven-parameter search that, unlike the manager searches, takes no order status or sale
        /// order type and adds a customer name; the result comes back as a DataSet rather than as
        /// bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SingleInvoiceSaleOrderSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SingleInvoiceSaleOrderSearch(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName) {
            // DealerCode sits fourth here, after EmployeeID, so the argument order differs from
            // the manager searches and must follow this method's own signature.
            object[] results = this.Invoke("SingleInvoiceSaleOrderSearch", new object[] {
                        iSiteID,
                        ChannelID,
                        EmployeeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sSaleOrderRef,
                        sCustomerName});
            // A null result element yields a null DataSet, not an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void SingleInvoiceSaleOrderSearchAsync(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName) {
            this.SingleInvoiceSaleOrderSearchAsync(iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName, null);
        }
        
        /// <summary>
        /// Non-blocking form of the single-invoice search; the DataSet arrives through
        /// SingleInvoiceSaleOrderSearchCompleted.
        /// </summary>
        public void SingleInvoiceSaleOrderSearchAsync(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName, object userState) {
            // First use creates the callback; later calls reuse it.
            if ((this.SingleInvoiceSaleOrderSearchOperationCompleted == null)) {
                this.SingleInvoiceSaleOrderSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSingleInvoiceSaleOrderSearchOperationCompleted);
            }
            // Sends the same seven values, in the same order, as the blocking method.
            this.InvokeAsync("SingleInvoiceSaleOrderSearch", new object[] {
                        iSiteID,
                        ChannelID,
                        EmployeeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sSaleOrderRef,
                        sCustomerName}, this.SingleInvoiceSaleOrderSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SingleInvoiceSaleOrderSearchCompleted with the wrapped results, error,
        /// cancellation flag and user state.
        /// </summary>
        private void OnSingleInvoiceSaleOrderSearchOperationCompleted(object arg) {
            if ((this.SingleInvoiceSaleOrderSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SingleInvoiceSaleOrderSearchCompleted(this, new SingleInvoiceSaleOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Twelve-parameter search that starts with reference strings and takes a start and end
        /// date, returning base64-decoded bytes instead of a dataset.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchByte(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            // The two DateTime values are written by the XML serializer as dateTime text, and the
            // remaining strings and ints keep their signature positions.
            object[] results = this.Invoke("SaleOrderSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        strDealerCode});
            // Returns the decoded bytes, or null when the response carries no result element.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void SaleOrderSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            this.SaleOrderSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the date-range byte search, reporting through
        /// SaleOrderSearchByteCompleted.
        /// </summary>
        public void SaleOrderSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode, object userState) {
            // Creates the callback on the first asynchronous call and reuses it afterwards.
            if ((this.SaleOrderSearchByteOperationCompleted == null)) {
                this.SaleOrderSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByteOperationCompleted);
            }
            // Same twelve values in the same order as the blocking SaleOrderSearchByte.
            this.InvokeAsync("SaleOrderSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        strDealerCode}, this.SaleOrderSearchByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderSearchByteCompleted only when a handler is attached at completion time.
        /// </summary>
        private void OnSaleOrderSearchByteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchByteCompleted(this, new SaleOrderSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same parameters as SaleOrderSearchByte plus iChannelID, thirteen in all, sent under the
        /// separate operation SaleOrderSearchByteRetail and returned as base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByteRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchByteRetail(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            // iChannelID sits between Mobile and strDealerCode, so inserting or reordering
            // parameters here would shift strDealerCode into the channel slot.
            object[] results = this.Invoke("SaleOrderSearchByteRetail", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        iChannelID,
                        strDealerCode});
            // Returns the decoded bytes, or null when the result element is absent or nil.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void SaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            this.SaleOrderSearchByteRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the retail search; the bytes arrive through
        /// SaleOrderSearchByteRetailCompleted.
        /// </summary>
        public void SaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode, object userState) {
            // Lazily creates the retail callback once and reuses it for every later call.
            if ((this.SaleOrderSearchByteRetailOperationCompleted == null)) {
                this.SaleOrderSearchByteRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByteRetailOperationCompleted);
            }
            // Passes the thirteen values in the same order as the blocking
            // SaleOrderSearchByteRetail.
            this.InvokeAsync("SaleOrderSearchByteRetail", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        iChannelID,
                        strDealerCode}, this.SaleOrderSearchByteRetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the base class posts the retail search's completion back to the captured
        /// context.
        /// </summary>
        private void OnSaleOrderSearchByteRetailOperationCompleted(object arg) {
            if ((this.SaleOrderSearchByteRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds SaleOrderSearchByteRetailCompletedEventArgs from the generic completion
                // fields and raises the event to the attached handlers.
                this.SaleOrderSearchByteRetailCompleted(this, new SaleOrderSearchByteRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
