/*
 * Client-side SOAP calls to a remote service that search sale orders by warehouse status, list
 * pending despatch, allocation, pick-list and fulfillment work, save warehouse status changes,
 * update pick-list print batches, list pick-list locations and report sale order payments. Most
 * operations come as a blocking method plus a pair of Async methods. The blocking method hands its
 * arguments to the base class Invoke and casts the first result. The Async pair queues the same
 * call through InvokeAsync, lazily building one SendOrPostCallback per operation and keeping it in
 * a field. When the reply arrives, that callback repacks InvokeCompletedEventArgs into an
 * operation-specific event args and raises the matching Completed event. The name string given to
 * Invoke and InvokeAsync must match a method of this class, or its MessageName, because the base
 * class reads the SOAP action, namespaces and parameter list from that method's attributes.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment) {
            // Convenience overload that forwards every argument unchanged with a null userState,
            // so completion cannot be told apart from other null-state calls of the same
            // operation.
            this.SaleOrderSearchChannelByteforSaleFulFillmentAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, object userState) {
            // The completion delegate is created only on the first async call and then reused by
            // every later call of this operation; the individual calls are told apart only by the
            // userState each one carries.
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted == null)) {
                this.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted);
            }
            // The object array must list the arguments in the same order as the operation's
            // parameter list, since the base class serializes them positionally into the wrapped
            // SOAP request element; the call returns at once and the reply is handled by the
            // callback.
            this.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillment", new object[] {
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
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment}, this.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the queued call finishes, posted through the synchronization context that was
        /// current when InvokeAsync was called, or on a worker thread where there is none.
        /// </summary>
        private void OnSaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted(object arg) {
            // With no subscriber the result is dropped silently, and so is any Error from a failed
            // call.
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentCompleted != null)) {
                // The base class always posts an InvokeCompletedEventArgs here, so this cast
                // matches what the callback receives.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through as they are; reading
                // the typed result is left to the event args class.
                this.SaleOrderSearchChannelByteforSaleFulFillmentCompleted(this, new SaleOrderSearchChannelByteforSaleFulFillmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchByWarehouseStatus(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode) {
            // Blocks the calling thread until the response arrives or the proxy's Timeout expires;
            // a SOAP fault or transport error is thrown from here as an exception rather than
            // returned.
            object[] results = this.Invoke("SaleOrderSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode});
            // For a wrapped document call the return value is the first element of the results
            // array; a nil DataSet in the response comes back as null through this reference cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode) {
            // Forwards to the overload below with a null userState.
            this.SaleOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, object userState) {
            // This lazily created delegate is shared by every concurrent
            // SaleOrderSearchByWarehouseStatus async call.
            if ((this.SaleOrderSearchByWarehouseStatusOperationCompleted == null)) {
                this.SaleOrderSearchByWarehouseStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByWarehouseStatusOperationCompleted);
            }
            // The userState passed here comes back in the completed event's UserState and is also
            // the key that CancelAsync uses to cancel this particular call.
            this.InvokeAsync("SaleOrderSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode}, this.SaleOrderSearchByWarehouseStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderSearchByWarehouseStatusCompleted only when a handler is attached,
        /// wrapping the reply in that operation's own event args type.
        /// </summary>
        private void OnSaleOrderSearchByWarehouseStatusOperationCompleted(object arg) {
            if ((this.SaleOrderSearchByWarehouseStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchByWarehouseStatusCompleted(this, new SaleOrderSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatusByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchByWarehouseStatusByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode) {
            // Same four arguments as SaleOrderSearchByWarehouseStatus, but this operation's reply
            // is declared as base64Binary, so the result travels as base64 text and is decoded
            // back to bytes by the serializer.
            object[] results = this.Invoke("SaleOrderSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode});
            // The decoded byte array is returned as it is; any further decoding of its contents is
            // left to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode) {
            // Forwards to the overload below with a null userState.
            this.SaleOrderSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, object userState) {
            // Delegate for the four-argument byte search is created once and reused; the
            // seven-argument overload keeps its own separate delegate.
            if ((this.SaleOrderSearchByWarehouseStatusByteOperationCompleted == null)) {
                this.SaleOrderSearchByWarehouseStatusByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByWarehouseStatusByteOperationCompleted);
            }
            // Uses the operation name of the four-argument method, so this call never reaches the
            // seven-argument WithCodes request.
            this.InvokeAsync("SaleOrderSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode}, this.SaleOrderSearchByWarehouseStatusByteOperationCompleted, userState);
        }
        
        private void OnSaleOrderSearchByWarehouseStatusByteOperationCompleted(object arg) {
            // Without a subscriber, the returned bytes and any error are discarded.
            if ((this.SaleOrderSearchByWarehouseStatusByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchByWarehouseStatusByteCompleted(this, new SaleOrderSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchByWarehouseStatusByte1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatusWithCodesByte" +
            "", RequestElementName="SaleOrderSearchByWarehouseStatusWithCodesByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchByWarehouseStatusWithCodesByteResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchByWarehouseStatusWithCodesByteResult", DataType="base64Binary")]
        public byte[] SaleOrderSearchByWarehouseStatusByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords) {
            // The name passed here is the MessageName "SaleOrderSearchByWarehouseStatusByte1"
            // rather than the C# method name, because two methods share that name; the base class
            // resolves the overload by MessageName, while the wire request uses the WithCodes
            // element and action set by RequestElementName.
            object[] results = this.Invoke("SaleOrderSearchByWarehouseStatusByte1", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        iSearchType,
                        iDisplayRecords});
            // Result element is SaleOrderSearchByWarehouseStatusWithCodesByteResult per the return
            // attribute, decoded from base64 into this byte array.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusByte1Async(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords) {
            // Async names follow the MessageName with the "1" suffix, so both async overloads
            // target the seven-argument WithCodes operation.
            this.SaleOrderSearchByWarehouseStatusByte1Async(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, null);
        }

        /// <remarks/>
        public void SaleOrderSearchByWarehouseStatusByte1Async(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords, object userState) {
            // Separate callback field from the four-argument variant, so completions of the two
            // overloads raise different events.
            if ((this.SaleOrderSearchByWarehouseStatusByte1OperationCompleted == null)) {
                this.SaleOrderSearchByWarehouseStatusByte1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByWarehouseStatusByte1OperationCompleted);
            }
            // Seven arguments in declaration order: the four shared search values followed by the
            // barcode, search type and display-record count.
            this.InvokeAsync("SaleOrderSearchByWarehouseStatusByte1", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        iSearchType,
                        iDisplayRecords}, this.SaleOrderSearchByWarehouseStatusByte1OperationCompleted, userState);
        }

        /// <summary>
        /// Raises SaleOrderSearchByWarehouseStatusByte1Completed, not the four-argument variant's
        /// event, so handlers must subscribe to the event matching the overload they called.
        /// </summary>
        private void OnSaleOrderSearchByWarehouseStatusByte1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchByWarehouseStatusByte1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchByWarehouseStatusByte1Completed(this, new SaleOrderSearchByWarehouseStatusByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespathSearchForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingDespathSearchForManagerByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID) {
            // Twelve positional arguments are sent; swapping any two of the same type, such as the
            // int status, channel and dealer category IDs, would still compile but send the wrong
            // values.
            object[] results = this.Invoke("PendingDespathSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        iSearchType,
                        iDisplayRecords,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iOrderStatusID,
                        iChannelID,
                        iDealerCategoryID});
            // Returns the base64-decoded result bytes of the pending despatch search.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingDespathSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID) {
            // Forwards to the overload below with a null userState.
            this.PendingDespathSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID, null);
        }
        
        /// <remarks/>
        public void PendingDespathSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, int iSearchType, int iDisplayRecords, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID, object userState) {
            // Delegate built on the first PendingDespathSearchForManagerByte async call and shared
            // by the calls that follow.
            if ((this.PendingDespathSearchForManagerByteOperationCompleted == null)) {
                this.PendingDespathSearchForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingDespathSearchForManagerByteOperationCompleted);
            }
            // The argument order here has to match the blocking method's signature exactly, since
            // the base class serializes against that method's parameter metadata.
            this.InvokeAsync("PendingDespathSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        iSearchType,
                        iDisplayRecords,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iOrderStatusID,
                        iChannelID,
                        iDealerCategoryID}, this.PendingDespathSearchForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the reply in PendingDespathSearchForManagerByteCompletedEventArgs and raises the
        /// event only when a subscriber is attached.
        /// </summary>
        private void OnPendingDespathSearchForManagerByteOperationCompleted(object arg) {
            if ((this.PendingDespathSearchForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingDespathSearchForManagerByteCompleted(this, new PendingDespathSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingAllocationSearchForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingAllocationSearchForManagerByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iChannelID) {
            // Eight arguments; unlike the despatch search, this one sends no search type, display
            // count, order status or dealer category, and puts the channel ID last.
            object[] results = this.Invoke("PendingAllocationSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iChannelID});
            // Cast of the first result slot to the base64-decoded byte array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingAllocationSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iChannelID) {
            // Forwards to the overload below with a null userState.
            this.PendingAllocationSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iChannelID, null);
        }
        
        /// <remarks/>
        public void PendingAllocationSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iChannelID, object userState) {
            // The callback is stored once and kept for the life of this proxy instance.
            if ((this.PendingAllocationSearchForManagerByteOperationCompleted == null)) {
                this.PendingAllocationSearchForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingAllocationSearchForManagerByteOperationCompleted);
            }
            // Pending allocation search queued with the same eight arguments in the same order as
            // the blocking call.
            this.InvokeAsync("PendingAllocationSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iChannelID}, this.PendingAllocationSearchForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Errors and cancellations reach the handler only through the Error and Cancelled values
        /// passed along here.
        /// </summary>
        private void OnPendingAllocationSearchForManagerByteOperationCompleted(object arg) {
            if ((this.PendingAllocationSearchForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingAllocationSearchForManagerByteCompleted(this, new PendingAllocationSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingPickListSearchForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingPickListSearchForManagerByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID) {
            // Nine arguments; no product barcode is sent, so sSaleOrderRef takes the fifth
            // position, unlike the despatch and allocation searches.
            object[] results = this.Invoke("PendingPickListSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iOrderStatusID,
                        iChannelID,
                        iDealerCategoryID});
            // Returns the decoded bytes of the pending pick-list search.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingPickListSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID) {
            // Forwards to the overload below with a null userState.
            this.PendingPickListSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID, null);
        }
        
        /// <remarks/>
        public void PendingPickListSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string sSaleOrderRef, string sCustomerDealerName, int iOrderStatusID, int iChannelID, int iDealerCategoryID, object userState) {
            // Shared completion delegate for the pick-list search, created on first use.
            if ((this.PendingPickListSearchForManagerByteOperationCompleted == null)) {
                this.PendingPickListSearchForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingPickListSearchForManagerByteOperationCompleted);
            }
            // Argument order mirrors the blocking PendingPickListSearchForManagerByte signature,
            // with the dealer category ID last.
            this.InvokeAsync("PendingPickListSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iOrderStatusID,
                        iChannelID,
                        iDealerCategoryID}, this.PendingPickListSearchForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PendingPickListSearchForManagerByteCompleted with the call's results, error,
        /// cancel flag and userState.
        /// </summary>
        private void OnPendingPickListSearchForManagerByteOperationCompleted(object arg) {
            if ((this.PendingPickListSearchForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingPickListSearchForManagerByteCompleted(this, new PendingPickListSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingFulfillmentDespatchSearchForManagerByte" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingFulfillmentDespatchSearchForManagerByte(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iFulfillmentSupplierOrderStatusID, System.DateTime dtDateFrom, System.DateTime dtDateTo) {
            // Ten arguments, including the dtDateFrom and dtDateTo range; each DateTime is
            // serialized as an XML dateTime, so its Kind affects whether an offset is written.
            object[] results = this.Invoke("PendingFulfillmentDespatchSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iFulfillmentSupplierOrderStatusID,
                        dtDateFrom,
                        dtDateTo});
            // Decoded byte array of the pending fulfillment despatch search.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingFulfillmentDespatchSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iFulfillmentSupplierOrderStatusID, System.DateTime dtDateFrom, System.DateTime dtDateTo) {
            // Forwards to the overload below with a null userState.
            this.PendingFulfillmentDespatchSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iFulfillmentSupplierOrderStatusID, dtDateFrom, dtDateTo, null);
        }
        
        /// <remarks/>
        public void PendingFulfillmentDespatchSearchForManagerByteAsync(int iWarehouseStatus, int iStockSiteID, int LogedInEmployeeID, string strDealerCode, string strProductBarcode, string sSaleOrderRef, string sCustomerDealerName, int iFulfillmentSupplierOrderStatusID, System.DateTime dtDateFrom, System.DateTime dtDateTo, object userState) {
            // The delegate is built once and reused by later fulfillment despatch async calls.
            if ((this.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted == null)) {
                this.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingFulfillmentDespatchSearchForManagerByteOperationCompleted);
            }
            // Both dates travel after the fulfillment supplier order status ID, matching the
            // blocking method's parameter order.
            this.InvokeAsync("PendingFulfillmentDespatchSearchForManagerByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        LogedInEmployeeID,
                        strDealerCode,
                        strProductBarcode,
                        sSaleOrderRef,
                        sCustomerDealerName,
                        iFulfillmentSupplierOrderStatusID,
                        dtDateFrom,
                        dtDateTo}, this.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PendingFulfillmentDespatchSearchForManagerByteCompleted only when a handler is
        /// attached.
        /// </summary>
        private void OnPendingFulfillmentDespatchSearchForManagerByteOperationCompleted(object arg) {
            if ((this.PendingFulfillmentDespatchSearchForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingFulfillmentDespatchSearchForManagerByteCompleted(this, new PendingFulfillmentDespatchSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailSaveWarehouseStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaleOrderDetailSaveWarehouseStatus(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet is serialized with its schema and as a diffgram, so each row's state
            // (added, modified or deleted) and its original values reach the service along with
            // the current values.
            object[] results = this.Invoke("SaleOrderDetailSaveWarehouseStatus", new object[] {
                        dsChanges,
                        strDealerCode});
            // The integer return is unboxed from the first results slot; what the number means is
            // decided by the service.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderDetailSaveWarehouseStatusAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards to the overload below with a null userState.
            this.SaleOrderDetailSaveWarehouseStatusAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderDetailSaveWarehouseStatusAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Completion delegate for the warehouse status save, created once and reused.
            if ((this.SaleOrderDetailSaveWarehouseStatusOperationCompleted == null)) {
                this.SaleOrderDetailSaveWarehouseStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailSaveWarehouseStatusOperationCompleted);
            }
            // The DataSet is only read during serialization, and the service's changes are not
            // merged back into it; the caller must reload the data to see them.
            this.InvokeAsync("SaleOrderDetailSaveWarehouseStatus", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaleOrderDetailSaveWarehouseStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber, a failed save goes unnoticed on the async path because the Error
        /// is never surfaced.
        /// </summary>
        private void OnSaleOrderDetailSaveWarehouseStatusOperationCompleted(object arg) {
            if ((this.SaleOrderDetailSaveWarehouseStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderDetailSaveWarehouseStatusCompleted(this, new SaleOrderDetailSaveWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPickListPrintBatchUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderPickListPrintBatchUpdate(string sSaleOrderIDs, string strDealerCode) {
            // sSaleOrderIDs goes as a single string; its format is whatever the service expects
            // and is not checked here.
            object[] results = this.Invoke("SaleOrderPickListPrintBatchUpdate", new object[] {
                        sSaleOrderIDs,
                        strDealerCode});
            // Returns the DataSet sent back by the batch update, or null if the response carries
            // none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderPickListPrintBatchUpdateAsync(string sSaleOrderIDs, string strDealerCode) {
            // Forwards to the overload below with a null userState.
            this.SaleOrderPickListPrintBatchUpdateAsync(sSaleOrderIDs, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderPickListPrintBatchUpdateAsync(string sSaleOrderIDs, string strDealerCode, object userState) {
            // Shared delegate for the pick-list print batch update, built on the first async call.
            if ((this.SaleOrderPickListPrintBatchUpdateOperationCompleted == null)) {
                this.SaleOrderPickListPrintBatchUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderPickListPrintBatchUpdateOperationCompleted);
            }
            // Queued with the same two arguments and in the same order as the blocking
            // SaleOrderPickListPrintBatchUpdate.
            this.InvokeAsync("SaleOrderPickListPrintBatchUpdate", new object[] {
                        sSaleOrderIDs,
                        strDealerCode}, this.SaleOrderPickListPrintBatchUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderPickListPrintBatchUpdateCompleted with the completed call's data.
        /// </summary>
        private void OnSaleOrderPickListPrintBatchUpdateOperationCompleted(object arg) {
            if ((this.SaleOrderPickListPrintBatchUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderPickListPrintBatchUpdateCompleted(this, new SaleOrderPickListPrintBatchUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PickListLocationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PickListLocationList(int iSaleOrderID, string strDealerCode) {
            // Fetches pick-list locations for a single sale order ID, with the dealer code sent
            // after it.
            object[] results = this.Invoke("PickListLocationList", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // The DataSet comes back with the schema the service included, so table and column
            // names are set by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PickListLocationListAsync(int iSaleOrderID, string strDealerCode) {
            // Forwards to the overload below with a null userState.
            this.PickListLocationListAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PickListLocationListAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // Delegate for the location-list call, created once per proxy instance.
            if ((this.PickListLocationListOperationCompleted == null)) {
                this.PickListLocationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPickListLocationListOperationCompleted);
            }
            // Sends the sale order ID and dealer code in declared order; the reply is delivered by
            // the callback below.
            this.InvokeAsync("PickListLocationList", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.PickListLocationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PickListLocationListCompleted only when a handler is subscribed.
        /// </summary>
        private void OnPickListLocationListOperationCompleted(object arg) {
            if ((this.PickListLocationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PickListLocationListCompleted(this, new PickListLocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPayments", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderPayments(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID) {
            // Ten arguments: the date range first, then seven integer filters around the dealer
            // code; since most are ints, a misordered argument compiles silently, so the order
            // here must track the signature.
            object[] results = this.Invoke("SaleOrderPayments", new object[] {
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
            // Returns the payments DataSet from the first results slot.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaleOrderPaymentsAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID) {
            // Forwards to the overload below with a null userState.
            this.SaleOrderPaymentsAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, null);
        }

        /// <remarks/>
        public void SaleOrderPaymentsAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, int intStatusID, object userState) {
            // The payments completion delegate is created lazily and shared by every
            // SaleOrderPayments async call.
            if ((this.SaleOrderPaymentsOperationCompleted == null)) {
                this.SaleOrderPaymentsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderPaymentsOperationCompleted);
            }
            // intStatusID is the last argument, after strDealerCode, matching the blocking
            // method's parameter list.
            this.InvokeAsync("SaleOrderPayments", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode,
                        intStatusID}, this.SaleOrderPaymentsOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SaleOrderPaymentsCompleted with the results, error, cancel flag and userState of
        /// the finished call.
        /// </summary>
        private void OnSaleOrderPaymentsOperationCompleted(object arg) {
            if ((this.SaleOrderPaymentsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderPaymentsCompleted(this, new SaleOrderPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
