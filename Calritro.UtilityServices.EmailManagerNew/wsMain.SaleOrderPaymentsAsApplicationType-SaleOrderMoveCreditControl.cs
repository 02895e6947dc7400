/*
 * Client-side SOAP proxy calls that send sale-order, fulfilment-invoice, commission-discrepancy,
 * allocation and credit-control requests to a remote service and return its replies. Each
 * synchronous method puts its arguments, in signature order, into an object array for the
 * inherited Invoke, which sends a document/literal wrapped SOAP request and returns the response
 * values; the first value is cast to the method's return type. Most operations also have a pair of
 * Async overloads: the short one forwards with a null user state, and the long one creates a
 * completion callback once per proxy instance and passes it to InvokeAsync. When a call finishes,
 * the matching private On...OperationCompleted handler unpacks the InvokeCompletedEventArgs and
 * raises that operation's completion event, if anyone has subscribed, passing on results, error,
 * cancellation flag and user state.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The action URI is sent as the SOAPAction header, and the wrapper element is written in
        /// RequestNamespace and read back from ResponseNamespace, so these strings must match the
        /// service description. Wrapped parameter style puts all eleven arguments inside one
        /// element named after the operation. Literal use means they are serialized by their XML
        /// schema types, with no SOAP encoding.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPaymentsAsApplicationType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderPaymentsAsApplicationType(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID, int intApplicationID) {
            // Invoke looks up this method's serialization metadata by the name in the first
            // argument, so that string must stay equal to the method name. The array elements are
            // matched to the parameters by position, so their order must follow the signature. A
            // SOAP fault from the service surfaces as an exception here rather than as a value in
            // results.
            object[] results = this.Invoke("SaleOrderPaymentsAsApplicationType", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode,
                        intStatusID,
                        intApplicationID});
            // results[0] holds the deserialized return value of the operation. The cast assumes
            // the response body carried a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the same request without blocking and returns nothing. The DataSet arrives later
        /// through the completion event.
        /// </summary>
        public void SaleOrderPaymentsAsApplicationTypeAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID, int intApplicationID) {
            // Passes a null user state, so a subscriber cannot use UserState to tell apart several
            // calls started through this overload.
            this.SaleOrderPaymentsAsApplicationTypeAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID, null);
        }

        /// <summary>
        /// userState is returned unchanged in the completion event arguments, so a caller with
        /// several requests in flight can match each completion to its request.
        /// </summary>
        public void SaleOrderPaymentsAsApplicationTypeAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID, int intApplicationID, object userState) {
            // The callback delegate is created on the first async call only and kept in the field.
            // Later calls on the same proxy instance reuse it.
            if ((this.SaleOrderPaymentsAsApplicationTypeOperationCompleted == null)) {
                this.SaleOrderPaymentsAsApplicationTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderPaymentsAsApplicationTypeOperationCompleted);
            }
            // InvokeAsync returns at once. The request runs in the background, and the callback is
            // raised through the synchronization context that was current when InvokeAsync was
            // called, which in a UI application is the starting thread.
            this.InvokeAsync("SaleOrderPaymentsAsApplicationType", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode,
                        intStatusID,
                        intApplicationID}, this.SaleOrderPaymentsAsApplicationTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// arg is the InvokeCompletedEventArgs built by the base class for this call. With no
        /// subscriber the handler does nothing, and the response is discarded.
        /// </summary>
        private void OnSaleOrderPaymentsAsApplicationTypeOperationCompleted(object arg) {
            if ((this.SaleOrderPaymentsAsApplicationTypeCompleted != null)) {
                // The cast holds because InvokeAsync was given this handler's delegate, so the
                // base class always passes its own completed-call arguments here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are copied through alongside Results, so a
                // subscriber can check whether the call failed before it reads any result.
                this.SaleOrderPaymentsAsApplicationTypeCompleted(this, new SaleOrderPaymentsAsApplicationTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same action and namespace layout as the previous operation, with its own action name.
        /// The request carries ten filters, without the application id.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDetail(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID) {
            // The values are sent under the element names of the parameters they line up with. If
            // two of the int arguments were swapped here, the code would still compile and send,
            // but each value would go under the wrong element.
            object[] results = this.Invoke("SaleOrderDetail", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode,
                        intStatusID});
            // Returns the first response value as a DataSet, in the same way as the previous
            // operation.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form of SaleOrderDetail. The result arrives through
        /// SaleOrderDetailCompleted.
        /// </summary>
        public void SaleOrderDetailAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID) {
            // Forwards all ten filters and a null user state to the full overload.
            this.SaleOrderDetailAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, null);
        }

        /// <summary>
        /// Keeps the same parameter order as the synchronous method, because InvokeAsync maps the
        /// array onto the parameters of SaleOrderDetail by position.
        /// </summary>
        public void SaleOrderDetailAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID, object userState) {
            // Lazily creates the callback once per proxy instance. Every later async
            // SaleOrderDetail call reuses it.
            if ((this.SaleOrderDetailOperationCompleted == null)) {
                this.SaleOrderDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailOperationCompleted);
            }
            // Queues the request with the shared callback and the caller's user state. Control
            // returns before the service replies.
            this.InvokeAsync("SaleOrderDetail", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode,
                        intStatusID}, this.SaleOrderDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the SaleOrderDetail request finishes, whether it succeeded, failed or was
        /// cancelled.
        /// </summary>
        private void OnSaleOrderDetailOperationCompleted(object arg) {
            // Skips all work when nothing has subscribed to SaleOrderDetailCompleted.
            if ((this.SaleOrderDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results, error, cancellation flag and user state in the
                // operation-specific event arguments and raises the event with the proxy as
                // sender.
                this.SaleOrderDetailCompleted(this, new SaleOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Wrapped request with three children taken from the parameter names: iSaleOrderID,
        /// iConnectionID and strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderConnectionList(int iSaleOrderID, int iConnectionID, string strDealerCode) {
            // The two ids and the dealer code are sent in signature order, as the positional
            // mapping in Invoke requires.
            object[] results = this.Invoke("SaleOrderConnectionList", new object[] {
                        iSaleOrderID,
                        iConnectionID,
                        strDealerCode});
            // Returns the service's DataSet reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the connection-list request without waiting. The result arrives through
        /// SaleOrderConnectionListCompletedEvent.
        /// </summary>
        public void SaleOrderConnectionListAsync(int iSaleOrderID, int iConnectionID, string strDealerCode) {
            // Forwards the three arguments with a null user state.
            this.SaleOrderConnectionListAsync(iSaleOrderID, iConnectionID, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload. userState comes back in the completion arguments.
        /// </summary>
        public void SaleOrderConnectionListAsync(int iSaleOrderID, int iConnectionID, string strDealerCode, object userState) {
            // The callback field is filled on first use only and then shared by all later calls of
            // this operation on the instance.
            if ((this.SaleOrderConnectionListOperationCompleted == null)) {
                this.SaleOrderConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderConnectionListOperationCompleted);
            }
            // Queues the request. The handler set up just above runs when it finishes.
            this.InvokeAsync("SaleOrderConnectionList", new object[] {
                        iSaleOrderID,
                        iConnectionID,
                        strDealerCode}, this.SaleOrderConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SaleOrderConnectionList.
        /// </summary>
        private void OnSaleOrderConnectionListOperationCompleted(object arg) {
            // The event field is checked here and read again by the null-conditional call below. A
            // handler removed between the two reads is therefore skipped, and no exception is
            // thrown.
            if ((this.SaleOrderConnectionListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the wrapped results, error, cancellation state and user
                // state.
                this.SaleOrderConnectionListCompletedEvent?.Invoke(this, new SaleOrderConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The action string is split across two literals. They are joined at compile time, so the
        /// action sent is the full operation name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderConnectionListForReconciliation" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderConnectionListForReconciliation(int iSaleOrderID, int iConnectionID, string strDealerCode) {
            // Same three inputs as SaleOrderConnectionList, sent under a different operation name,
            // so the service treats them as a separate request.
            object[] results = this.Invoke("SaleOrderConnectionListForReconciliation", new object[] {
                        iSaleOrderID,
                        iConnectionID,
                        strDealerCode});
            // Returns the DataSet from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form. It passes a null user state to the full overload.
        /// </summary>
        public void SaleOrderConnectionListForReconciliationAsync(int iSaleOrderID, int iConnectionID, string strDealerCode) {
            this.SaleOrderConnectionListForReconciliationAsync(iSaleOrderID, iConnectionID, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload of the reconciliation list.
        /// </summary>
        public void SaleOrderConnectionListForReconciliationAsync(int iSaleOrderID, int iConnectionID, string strDealerCode, object userState) {
            // Creates the shared callback once for this operation.
            if ((this.SaleOrderConnectionListForReconciliationOperationCompleted == null)) {
                this.SaleOrderConnectionListForReconciliationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderConnectionListForReconciliationOperationCompleted);
            }
            // Starts the call and returns at once. The completion handler below receives the
            // outcome.
            this.InvokeAsync("SaleOrderConnectionListForReconciliation", new object[] {
                        iSaleOrderID,
                        iConnectionID,
                        strDealerCode}, this.SaleOrderConnectionListForReconciliationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the reconciliation request ends.
        /// </summary>
        private void OnSaleOrderConnectionListForReconciliationOperationCompleted(object arg) {
            // No subscriber means the result is dropped.
            if ((this.SaleOrderConnectionListForReconciliationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the completed call's data to subscribers through the operation-specific
                // event arguments.
                this.SaleOrderConnectionListForReconciliationCompletedEvent?.Invoke(this, new SaleOrderConnectionListForReconciliationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Another action string joined from two literals at compile time. The request is wrapped
        /// in an element named after the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForPendingFulfilmentInvo" +
            "ice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForPendingFulfilmentInvoice(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef) {
            // Parameter names become element names in the wrapped request, so LogedInEmployeeID
            // and SaleOrderRef are sent under exactly those spellings. Renaming a parameter would
            // change what goes out.
            object[] results = this.Invoke("SaleOrderSearchForPendingFulfilmentInvoice", new object[] {
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        SaleOrderRef});
            // Returns the DataSet reply for the pending-invoice search.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void SaleOrderSearchForPendingFulfilmentInvoiceAsync(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef) {
            this.SaleOrderSearchForPendingFulfilmentInvoiceAsync(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef, null);
        }

        /// <summary>
        /// Full async overload. It forwards the same four values and the caller's user state.
        /// </summary>
        public void SaleOrderSearchForPendingFulfilmentInvoiceAsync(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef, object userState) {
            // The callback is created lazily and reused across calls of this operation.
            if ((this.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted == null)) {
                this.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted);
            }
            // Queues the search with the shared callback.
            this.InvokeAsync("SaleOrderSearchForPendingFulfilmentInvoice", new object[] {
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        SaleOrderRef}, this.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the pending-invoice search.
        /// </summary>
        private void OnSaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted(object arg) {
            // Only builds event arguments when a subscriber exists.
            if ((this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results, error, cancellation and user state to
                // SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent.
                this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent?.Invoke(this, new SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same inputs as the DataSet search, but a separate operation whose reply is binary.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForPendingFulfilmentInvo" +
            "iceByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchForPendingFulfilmentInvoiceByte(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef) {
            // Sends the four search values under the Byte operation name.
            object[] results = this.Invoke("SaleOrderSearchForPendingFulfilmentInvoiceByte", new object[] {
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        SaleOrderRef});
            // The first response value is already a byte array, so only a cast is needed.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form of the byte search.
        /// </summary>
        public void SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef) {
            // Forwards with a null user state.
            this.SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef, null);
        }

        /// <summary>
        /// Full async overload. Its user state is returned in the completion arguments.
        /// </summary>
        public void SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string SaleOrderRef, object userState) {
            // Creates this operation's callback on first use only.
            if ((this.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted == null)) {
                this.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted);
            }
            // Queues the byte search and returns at once.
            this.InvokeAsync("SaleOrderSearchForPendingFulfilmentInvoiceByte", new object[] {
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        SaleOrderRef}, this.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the byte search completes.
        /// </summary>
        private void OnSaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted(object arg) {
            // Does nothing when no handler is attached.
            if ((this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the byte-search completion event with the call's outcome.
                this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent?.Invoke(this, new SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Three-parameter request keyed by a fulfilment order id, a stock site id and the dealer
        /// code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForFulfilmentInvoice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForFulfilmentInvoice(int iFulfilmentOrderID, int iStockSiteID, string strDealerCode) {
            // The values are sent in signature order to satisfy the positional mapping in Invoke.
            object[] results = this.Invoke("SaleOrderSearchForFulfilmentInvoice", new object[] {
                        iFulfilmentOrderID,
                        iStockSiteID,
                        strDealerCode});
            // Returns the service's DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void SaleOrderSearchForFulfilmentInvoiceAsync(int iFulfilmentOrderID, int iStockSiteID, string strDealerCode) {
            this.SaleOrderSearchForFulfilmentInvoiceAsync(iFulfilmentOrderID, iStockSiteID, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload of the fulfilment-invoice search.
        /// </summary>
        public void SaleOrderSearchForFulfilmentInvoiceAsync(int iFulfilmentOrderID, int iStockSiteID, string strDealerCode, object userState) {
            // The callback is shared by all async calls of this operation on the instance.
            if ((this.SaleOrderSearchForFulfilmentInvoiceOperationCompleted == null)) {
                this.SaleOrderSearchForFulfilmentInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForFulfilmentInvoiceOperationCompleted);
            }
            // Starts the request. The completion goes to the handler below.
            this.InvokeAsync("SaleOrderSearchForFulfilmentInvoice", new object[] {
                        iFulfilmentOrderID,
                        iStockSiteID,
                        strDealerCode}, this.SaleOrderSearchForFulfilmentInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the fulfilment-invoice search.
        /// </summary>
        private void OnSaleOrderSearchForFulfilmentInvoiceOperationCompleted(object arg) {
            // Skips the work when there are no subscribers.
            if ((this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results, error, cancellation and user state to the event.
                this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent?.Invoke(this, new SaleOrderSearchForFulfilmentInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Six-parameter summary request made of ids, a date range and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionDiscrepancySummary", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionDiscrepancySummary(int iServiceProvider, int iNetworkID, int iChannelID, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode) {
            // The serializer writes the DateTime values as xs:dateTime, so the DateTimeKind of
            // dFromDate and dToDate decides whether a time-zone offset is included.
            object[] results = this.Invoke("CommissionDiscrepancySummary", new object[] {
                        iServiceProvider,
                        iNetworkID,
                        iChannelID,
                        dFromDate,
                        dToDate,
                        strDealerCode});
            // Returns the summary DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void CommissionDiscrepancySummaryAsync(int iServiceProvider, int iNetworkID, int iChannelID, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode) {
            this.CommissionDiscrepancySummaryAsync(iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload. It keeps the same argument order as the synchronous call.
        /// </summary>
        public void CommissionDiscrepancySummaryAsync(int iServiceProvider, int iNetworkID, int iChannelID, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode, object userState) {
            // The callback delegate is created once and reused.
            if ((this.CommissionDiscrepancySummaryOperationCompleted == null)) {
                this.CommissionDiscrepancySummaryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionDiscrepancySummaryOperationCompleted);
            }
            // Queues the summary request with the caller's user state.
            this.InvokeAsync("CommissionDiscrepancySummary", new object[] {
                        iServiceProvider,
                        iNetworkID,
                        iChannelID,
                        dFromDate,
                        dToDate,
                        strDealerCode}, this.CommissionDiscrepancySummaryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the summary request finishes.
        /// </summary>
        private void OnCommissionDiscrepancySummaryOperationCompleted(object arg) {
            // Returns without work when nothing has subscribed.
            if ((this.CommissionDiscrepancySummaryCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the summary completion event.
                this.CommissionDiscrepancySummaryCompletedEvent?.Invoke(this, new CommissionDiscrepancySummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    
        /// <summary>
        /// Nine-parameter request. The two string filters sit between the ids and the dates, and
        /// both async overloads follow the same order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionDiscrepancyAnalysis", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionDiscrepancyAnalysis(int iServiceProvider, int iNetworkID, int iChannelID, int iDealerID, string sConnectionType, string sDiscrepancyType, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode) {
            // Positional order matters here: sConnectionType and sDiscrepancyType are both
            // strings, so swapping them would compile and send each value under the other's
            // element.
            object[] results = this.Invoke("CommissionDiscrepancyAnalysis", new object[] {
                        iServiceProvider,
                        iNetworkID,
                        iChannelID,
                        iDealerID,
                        sConnectionType,
                        sDiscrepancyType,
                        dFromDate,
                        dToDate,
                        strDealerCode});
            // Returns the analysis DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void CommissionDiscrepancyAnalysisAsync(int iServiceProvider, int iNetworkID, int iChannelID, int iDealerID, string sConnectionType, string sDiscrepancyType, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode) {
            this.CommissionDiscrepancyAnalysisAsync(iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async overload of the discrepancy analysis.
        /// </summary>
        public void CommissionDiscrepancyAnalysisAsync(int iServiceProvider, int iNetworkID, int iChannelID, int iDealerID, string sConnectionType, string sDiscrepancyType, System.DateTime dFromDate, System.DateTime dToDate, string strDealerCode, object userState) {
            // Lazily creates the shared completion callback.
            if ((this.CommissionDiscrepancyAnalysisOperationCompleted == null)) {
                this.CommissionDiscrepancyAnalysisOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionDiscrepancyAnalysisOperationCompleted);
            }
            // Starts the analysis request and returns at once.
            this.InvokeAsync("CommissionDiscrepancyAnalysis", new object[] {
                        iServiceProvider,
                        iNetworkID,
                        iChannelID,
                        iDealerID,
                        sConnectionType,
                        sDiscrepancyType,
                        dFromDate,
                        dToDate,
                        strDealerCode}, this.CommissionDiscrepancyAnalysisOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the analysis.
        /// </summary>
        private void OnCommissionDiscrepancyAnalysisOperationCompleted(object arg) {
            // No subscriber means nothing is raised.
            if ((this.CommissionDiscrepancyAnalysisCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the completed call's data to subscribers.
                this.CommissionDiscrepancyAnalysisCompletedEvent?.Invoke(this, new CommissionDiscrepancyAnalysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends a DataSet to the service and receives an int back. The DataSet is serialized with
        /// its schema and a diffgram of its rows, so row states travel with the data.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailSaveUndoAllocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaleOrderDetailSaveUndoAllocation(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges and the dealer code are sent in signature order.
            object[] results = this.Invoke("SaleOrderDetailSaveUndoAllocation", new object[] {
                        dsChanges,
                        strDealerCode});
            // The first response value is unboxed to int.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form of the save. It passes a null user state.
        /// </summary>
        public void SaleOrderDetailSaveUndoAllocationAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaleOrderDetailSaveUndoAllocationAsync(dsChanges, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload. The DataSet is serialized when the request is sent, so changes made
        /// to it after this call may or may not be included.
        /// </summary>
        public void SaleOrderDetailSaveUndoAllocationAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback is created on first use only.
            if ((this.SaleOrderDetailSaveUndoAllocationOperationCompleted == null)) {
                this.SaleOrderDetailSaveUndoAllocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailSaveUndoAllocationOperationCompleted);
            }
            // Queues the save with the shared callback.
            this.InvokeAsync("SaleOrderDetailSaveUndoAllocation", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaleOrderDetailSaveUndoAllocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the save completes.
        /// </summary>
        private void OnSaleOrderDetailSaveUndoAllocationOperationCompleted(object arg) {
            // Skips the work when there is no subscriber.
            if ((this.SaleOrderDetailSaveUndoAllocationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the save completion event. The int result is reached through the wrapped
                // Results.
                this.SaleOrderDetailSaveUndoAllocationCompletedEvent?.Invoke(this, new SaleOrderDetailSaveUndoAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// One-way in effect: the operation returns nothing, so only failure, raised as an
        /// exception, tells the caller anything.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailUpdateManualAllocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void SaleOrderDetailUpdateManualAllocation(string sSaleOrderID, int iSiteID, string strDealerCode) {
            // The value returned by Invoke is ignored because the operation has no return value.
            this.Invoke("SaleOrderDetailUpdateManualAllocation", new object[] {
                        sSaleOrderID,
                        iSiteID,
                        strDealerCode});
        }

        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void SaleOrderDetailUpdateManualAllocationAsync(string sSaleOrderID, int iSiteID, string strDealerCode) {
            this.SaleOrderDetailUpdateManualAllocationAsync(sSaleOrderID, iSiteID, strDealerCode, null);
        }

        /// <summary>
        /// Full async overload of the manual allocation update.
        /// </summary>
        public void SaleOrderDetailUpdateManualAllocationAsync(string sSaleOrderID, int iSiteID, string strDealerCode, object userState) {
            // Creates this operation's callback once.
            if ((this.SaleOrderDetailUpdateManualAllocationOperationCompleted == null)) {
                this.SaleOrderDetailUpdateManualAllocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailUpdateManualAllocationOperationCompleted);
            }
            // Starts the update. Its outcome comes only through the completion event.
            this.InvokeAsync("SaleOrderDetailUpdateManualAllocation", new object[] {
                        sSaleOrderID,
                        iSiteID,
                        strDealerCode}, this.SaleOrderDetailUpdateManualAllocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the manual allocation update.
        /// </summary>
        private void OnSaleOrderDetailUpdateManualAllocationOperationCompleted(object arg) {
            // Nothing happens without a subscriber.
            if ((this.SaleOrderDetailUpdateManualAllocationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses the plain AsyncCompletedEventArgs because there is no result to carry, only
                // error, cancellation and user state.
                this.SaleOrderDetailUpdateManualAllocationCompletedEvent?.Invoke(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Action name split across two literals and joined at compile time. This operation also
        /// has no return value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailUpdateManualUndoAllocati" +
            "on", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void SaleOrderDetailUpdateManualUndoAllocation(string sSaleOrderID, int iSiteID, bool bUndoPickListAllocated, string strDealerCode) {
            // The flag bUndoPickListAllocated is sent third, matching its position in the
            // signature.
            this.Invoke("SaleOrderDetailUpdateManualUndoAllocation", new object[] {
                        sSaleOrderID,
                        iSiteID,
                        bUndoPickListAllocated,
                        strDealerCode});
        }
        
        /// <summary>
        /// Non-blocking form. It passes a null user state.
        /// </summary>
        public void SaleOrderDetailUpdateManualUndoAllocationAsync(string sSaleOrderID, int iSiteID, bool bUndoPickListAllocated, string strDealerCode) {
            this.SaleOrderDetailUpdateManualUndoAllocationAsync(sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async overload. It keeps the flag in third position.
        /// </summary>
        public void SaleOrderDetailUpdateManualUndoAllocationAsync(string sSaleOrderID, int iSiteID, bool bUndoPickListAllocated, string strDealerCode, object userState) {
            // Lazily creates the shared callback.
            if ((this.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted == null)) {
                this.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailUpdateManualUndoAllocationOperationCompleted);
            }
            // Queues the undo request with the caller's user state.
            this.InvokeAsync("SaleOrderDetailUpdateManualUndoAllocation", new object[] {
                        sSaleOrderID,
                        iSiteID,
                        bUndoPickListAllocated,
                        strDealerCode}, this.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the undo request completes.
        /// </summary>
        private void OnSaleOrderDetailUpdateManualUndoAllocationOperationCompleted(object arg) {
            // Skips the work when no handler is attached.
            if ((this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Reports only error, cancellation and user state, because the operation returns
                // nothing.
                this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent?.Invoke(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Takes an array of ids together with employee, site, workstation, country and dealer
        /// values. The array is serialized as a repeated sequence of int elements inside its
        /// parameter element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCreditControlApproved", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderCreditControlApproved(int[] SOIDs, int EmployeeID, int SiteID, int WorkStationID, int CountryID, string strDealerCode) {
            // The ids array goes first, followed by the scalar values in signature order.
            object[] results = this.Invoke("SaleOrderCreditControlApproved", new object[] {
                        SOIDs,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        CountryID,
                        strDealerCode});
            // The first response value is unboxed to bool.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form of the approval. It passes a null user state.
        /// </summary>
        public void SaleOrderCreditControlApprovedAsync(int[] SOIDs, int EmployeeID, int SiteID, int WorkStationID, int CountryID, string strDealerCode) {
            this.SaleOrderCreditControlApprovedAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async overload. The completion arguments carry the bool result and the caller's
        /// user state.
        /// </summary>
        public void SaleOrderCreditControlApprovedAsync(int[] SOIDs, int EmployeeID, int SiteID, int WorkStationID, int CountryID, string strDealerCode, object userState) {
            // The callback is created on first use and shared afterwards.
            if ((this.SaleOrderCreditControlApprovedOperationCompleted == null)) {
                this.SaleOrderCreditControlApprovedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCreditControlApprovedOperationCompleted);
            }
            // Starts the approval request and returns at once.
            this.InvokeAsync("SaleOrderCreditControlApproved", new object[] {
                        SOIDs,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        CountryID,
                        strDealerCode}, this.SaleOrderCreditControlApprovedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the approval request completes.
        /// </summary>
        private void OnSaleOrderCreditControlApprovedOperationCompleted(object arg) {
            // Nothing is raised without a subscriber.
            if ((this.SaleOrderCreditControlApprovedCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the approval outcome to SaleOrderCreditControlApprovedCompletedEvent.
                this.SaleOrderCreditControlApprovedCompletedEvent?.Invoke(this, new SaleOrderCreditControlApprovedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same parameter list as SaleOrderCreditControlApproved, sent under its own action and
        /// wrapper name. It is exposed here as a synchronous call only.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderMoveCreditControl", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderMoveCreditControl(int[] SOIDs, int EmployeeID, int SiteID, int WorkStationID, int CountryID, string strDealerCode) {
            // Sends the id array and the scalar values in signature order and blocks until the
            // reply arrives.
            object[] results = this.Invoke("SaleOrderMoveCreditControl", new object[] {
                        SOIDs,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        CountryID,
                        strDealerCode});
            // Returns the service's bool reply.
            return ((bool)(results[0]));
        }
    }
}
