/*
 * Client-side SOAP proxy calls that search sale orders on a remote service, returning either a
 * DataSet or a byte array decoded from base64. Each operation follows one path: a blocking method
 * packs its arguments into an object array for Invoke and casts the first result. A pair of Async
 * methods forwards to an overload that creates a SendOrPostCallback field on first use and starts
 * the call with InvokeAsync. When the call finishes, a private On...OperationCompleted method
 * unpacks the InvokeCompletedEventArgs and raises the matching typed handler field if one is set.
 * Overloads that share a C# name are kept apart on the wire by MessageName and distinct request
 * element names.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached completion callback for the eleven-argument DataSet manager search. It stays null
        /// until the first async call creates it, and every later async call of that operation
        /// reuses the same delegate. Each SendOrPostCallback field in this group pairs with one
        /// On...OperationCompleted method in the same way.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImproved1OperationCompleted;

        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByte1OperationCompleted;

        /// <summary>
        /// Callback for the eleven-argument byte overload, whose message name ends in Byte2. It is
        /// kept apart from the Byte1 callback so the two overloads reach different handlers,
        /// although both public methods share one C# name.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByte2OperationCompleted;

        private System.Threading.SendOrPostCallback SingleInvoiceSaleOrderSearchOperationCompleted;

        private System.Threading.SendOrPostCallback SaleOrderSearchByteOperationCompleted;

        private System.Threading.SendOrPostCallback SaleOrderSearchByteRetailOperationCompleted;

        private System.Threading.SendOrPostCallback ReturnSaleOrderSearchByteRetailOperationCompleted;

        private System.Threading.SendOrPostCallback SaleOrderSearchForCustomerOperationCompleted;

        /// <summary>
        /// Callback for the customer search that adds bAllTypes. It is distinct from the
        /// SaleOrderSearchForCustomer callback because the two are different operations on the
        /// wire.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForCustomer1OperationCompleted;

        /// <summary>
        /// Typed completion handler that the matching completion method invokes. When it is null,
        /// the result, error and cancellation flag of a finished async call are discarded without
        /// any notification. Each handler field in this group is read the same way by its own
        /// completion method.
        /// </summary>
        private SaleOrderSearchForManagerImproved1CompletedEventHandler saleOrderSearchForManagerImproved1Completed;

        private SaleOrderSearchForManagerImprovedByte1CompletedEventHandler saleOrderSearchForManagerImprovedByte1Completed;

        /// <summary>
        /// Handler for the Byte2 overload only. Its event arguments carry the byte array read from
        /// the AddPara2 response.
        /// </summary>
        private SaleOrderSearchForManagerImprovedByte2CompletedEventHandler saleOrderSearchForManagerImprovedByte2Completed;

        private SingleInvoiceSaleOrderSearchCompletedEventHandler singleInvoiceSaleOrderSearchCompleted;

        private SaleOrderSearchByteCompletedEventHandler saleOrderSearchByteCompleted;

        private SaleOrderSearchByteRetailCompletedEventHandler saleOrderSearchByteRetailCompleted;

        private ReturnSaleOrderSearchByteRetailCompletedEventHandler returnSaleOrderSearchByteRetailCompleted;

        private SaleOrderSearchForCustomerCompletedEventHandler saleOrderSearchForCustomerCompleted;

        /// <summary>
        /// Handler for the SaleOrderSearchForCustomer1 operation. Completions of the nine-argument
        /// customer search never reach it.
        /// </summary>
        private SaleOrderSearchForCustomer1CompletedEventHandler saleOrderSearchForCustomer1Completed;
        
        /// <summary>
        /// MessageName gives this operation the key SaleOrderSearchForManagerImproved1, and Invoke
        /// and InvokeAsync must pass that key. On the wire the request wrapper is
        /// SaleOrderSearchForManagerImprovedWithAddPara, and the DataSet is read from the
        /// SaleOrderSearchForManagerImprovedWithAddParaResult element. With Literal use and Wrapped
        /// style, each parameter becomes a child element of that wrapper, named after the C#
        /// parameter.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImproved1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedWithAddPar" +
            "a", RequestElementName="SaleOrderSearchForManagerImprovedWithAddPara", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedWithAddParaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedWithAddParaResult")]
        public System.Data.DataSet SaleOrderSearchForManagerImproved(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            // Invoke serializes the array by position against this method's parameters, so the
            // eleven values must stay in declaration order. For example, swapping sProductCode and
            // sSaleOrderRef here still compiles but sends each string under the other's element
            // name. A SOAP fault or transport failure surfaces as an exception from this call, not
            // as a result.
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
            // The wrapped response holds one return value, so results[0] is the whole DataSet. A
            // null entry casts to null, so callers should check the result before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that forwards with a null userState, so the completion arguments
        /// for this call carry null in UserState.
        /// </summary>
        public void SaleOrderSearchForManagerImproved1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            this.SaleOrderSearchForManagerImproved1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, null);
        }
        
        public void SaleOrderSearchForManagerImproved1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID, object userState) {
            // The callback is created before the request starts, so InvokeAsync always receives a
            // non-null delegate. The field keeps that delegate for later calls.
            if ((this.SaleOrderSearchForManagerImproved1OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImproved1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImproved1OperationCompleted);
            }
            // Starts the request without blocking. The message name and the argument order must
            // match the blocking method above. userState is handed back unchanged in the
            // completion arguments, so a caller running several searches can match each reply to
            // its request.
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
        /// Receives the completion object that InvokeAsync supplies as InvokeCompletedEventArgs. It
        /// copies the Results, Error, Cancelled and UserState values into the typed args that the
        /// handler expects.
        /// </summary>
        private void OnSaleOrderSearchForManagerImproved1OperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerImproved1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes this proxy as the sender and forwards Error and Cancelled unchanged, so a
                // handler has to check them before it uses the results.
                this.saleOrderSearchForManagerImproved1Completed(this, new SaleOrderSearchForManagerImproved1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This overload and the one that adds iDealerCategoryID share the C# name
        /// SaleOrderSearchForManagerImprovedByte, and MessageName Byte1 versus Byte2 keeps them
        /// apart. For example, a ten-argument call resolves here, invokes
        /// SaleOrderSearchForManagerImprovedByte1 and sends the
        /// SaleOrderSearchForManagerImprovedByteAddPara element. An eleven-argument call resolves
        /// to Byte2 and the AddPara2 element instead. The base64Binary data type means the array
        /// travels as base64 text that the serializer decodes.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImprovedByte1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByteAd" +
            "dPara", RequestElementName="SaleOrderSearchForManagerImprovedByteAddPara", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedByteAddParaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddParaResult", DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer) {
            // Ten values with no dealer category. Adding a value here without changing the
            // parameter list and attributes would break the positional match that Invoke relies
            // on.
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
            // The returned bytes are the decoded base64 payload, which this proxy does not
            // interpret. A null entry yields a null array.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards to the full overload below with a null userState.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer) {
            this.SaleOrderSearchForManagerImprovedByte1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, null);
        }
        
        public void SaleOrderSearchForManagerImprovedByte1Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, object userState) {
            // Uses its own callback field, separate from the Byte2 one, so the completion of each
            // overload reaches its own handler.
            if ((this.SaleOrderSearchForManagerImprovedByte1OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByte1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByte1OperationCompleted);
            }
            // Passes Byte1, the MessageName declared on the ten-argument blocking method, so the
            // request is built from that method's ten parameters.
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
        /// Raises the Byte1 handler with a typed args object built from the framework's completion
        /// data. Nothing happens if that handler field is null.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByte1OperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerImprovedByte1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerImprovedByte1Completed(this, new SaleOrderSearchForManagerImprovedByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same SOAP shape as the Byte1 overload, but bound to the
        /// SaleOrderSearchForManagerImprovedByteAddPara2 action and wrapper element. Only the
        /// attribute values matter here; the order in which the attributes are listed does not.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByteAd" +
            "dPara2", RequestElementName="SaleOrderSearchForManagerImprovedByteAddPara2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForManagerImprovedByteAddPara2Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForManagerImprovedByte2")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddPara2Result", DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            // Eleven values, ending with iDealerCategoryID, invoked under the Byte2 message name
            // that the attribute above declares.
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
            // Same cast as in the ten-argument overload: the result is either the decoded bytes or
            // null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState to the overload that starts the request.
        /// </summary>
        public void SaleOrderSearchForManagerImprovedByte2Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID) {
            this.SaleOrderSearchForManagerImprovedByte2Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, null);
        }
        
        public void SaleOrderSearchForManagerImprovedByte2Async(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, string sSaleOrderRef, string sCustomerDealer, int iDealerCategoryID, object userState) {
            // Creates the Byte2 callback on first use and leaves the Byte1 callback field
            // untouched.
            if ((this.SaleOrderSearchForManagerImprovedByte2OperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByte2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByte2OperationCompleted);
            }
            // The Byte2 key and the eleven-value array must change together with the blocking
            // method above. Otherwise the request is built from a parameter list that no longer
            // matches.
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
        /// Completion for Byte2 requests only. It reads the Byte2 handler field, so a handler
        /// attached for Byte1 does not see these results.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByte2OperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerImprovedByte2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerImprovedByte2Completed(this, new SaleOrderSearchForManagerImprovedByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// There are no MessageName or element overrides, so the wire names follow the method name.
        /// The request wrapper is SingleInvoiceSaleOrderSearch, and the DataSet is read from
        /// SingleInvoiceSaleOrderSearchResult.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SingleInvoiceSaleOrderSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SingleInvoiceSaleOrderSearch(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName) {
            // Seven values. Unlike the manager searches, there are no order-status,
            // sale-order-type or product parameters, and sCustomerName stands where
            // sCustomerDealer did.
            object[] results = this.Invoke("SingleInvoiceSaleOrderSearch", new object[] {
                        iSiteID,
                        ChannelID,
                        EmployeeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sSaleOrderRef,
                        sCustomerName});
            // Casts the single returned value to DataSet; a null entry gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SingleInvoiceSaleOrderSearchAsync(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName) {
            this.SingleInvoiceSaleOrderSearchAsync(iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName, null);
        }
        
        public void SingleInvoiceSaleOrderSearchAsync(int iSiteID, int ChannelID, int EmployeeID, string DealerCode, int iWithSaleOrderValue, string sSaleOrderRef, string sCustomerName, object userState) {
            // Creates the completion callback on first use so that InvokeAsync gets a non-null
            // delegate.
            if ((this.SingleInvoiceSaleOrderSearchOperationCompleted == null)) {
                this.SingleInvoiceSaleOrderSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSingleInvoiceSaleOrderSearchOperationCompleted);
            }
            // The message key is the plain method name because this operation has no MessageName
            // override.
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
        /// Wraps the framework completion data into SingleInvoiceSaleOrderSearchCompletedEventArgs,
        /// but only when a handler is assigned.
        /// </summary>
        private void OnSingleInvoiceSaleOrderSearchOperationCompleted(object arg) {
            if ((this.singleInvoiceSaleOrderSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.singleInvoiceSaleOrderSearchCompleted(this, new SingleInvoiceSaleOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The unnamed base64Binary return element takes the default name
        /// SaleOrderSearchByteResult. The date bounds are non-nullable DateTime values, so every
        /// call sends both dates and this layer has no way to leave the range open.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchByte(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            // Twelve values, with strings and dates interleaved. Invoke checks only types, not
            // meaning, so swapping dtStartDate and dtEndDate compiles and sends the range
            // reversed.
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
            // Returns the decoded bytes, or null when the result entry is null; their content is
            // left to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaleOrderSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            this.SaleOrderSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode, null);
        }
        
        public void SaleOrderSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode, object userState) {
            // The callback field is shared by every async SaleOrderSearchByte call after the first
            // one.
            if ((this.SaleOrderSearchByteOperationCompleted == null)) {
                this.SaleOrderSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByteOperationCompleted);
            }
            // Same twelve values in the same order as the blocking method, under the
            // SaleOrderSearchByte key.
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
        /// Raises the SaleOrderSearchByte handler with the results, error, cancellation flag and
        /// user state, when that handler is set.
        /// </summary>
        private void OnSaleOrderSearchByteOperationCompleted(object arg) {
            if ((this.saleOrderSearchByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchByteCompleted(this, new SaleOrderSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Variant of SaleOrderSearchByte with the same first eleven parameters, then iChannelID
        /// before strDealerCode. It has its own SOAP action and default element names,
        /// SaleOrderSearchByteRetail and SaleOrderSearchByteRetailResult.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByteRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchByteRetail(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            // Thirteen values. iChannelID is twelfth, between Mobile and strDealerCode, so code
            // moving from SaleOrderSearchByte must insert it there rather than append it.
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
            // Same byte cast as the other byte searches.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            this.SaleOrderSearchByteRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode, null);
        }
        
        public void SaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode, object userState) {
            // Creates this operation's own callback on first use. It is not shared with the
            // non-retail byte search.
            if ((this.SaleOrderSearchByteRetailOperationCompleted == null)) {
                this.SaleOrderSearchByteRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchByteRetailOperationCompleted);
            }
            // Argument order must mirror the blocking method exactly, including iChannelID in
            // twelfth place.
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
        /// Completion for the retail byte search; it raises nothing if no handler is assigned.
        /// </summary>
        private void OnSaleOrderSearchByteRetailOperationCompleted(object arg) {
            if ((this.saleOrderSearchByteRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchByteRetailCompleted(this, new SaleOrderSearchByteRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends the retail byte search with three bool flags and a barcode, for seventeen
        /// parameters in all. The bools are value types, so each call sends an explicit value for
        /// every flag, including false.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnSaleOrderSearchByteRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ReturnSaleOrderSearchByteRetail(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, bool bOnlyReturnable, bool bReturnsOnly, bool bAllTypes, string sProductBarCode, string strDealerCode) {
            // The flags go in the order bOnlyReturnable, bReturnsOnly, bAllTypes. Because they are
            // adjacent values of the same type, reordering them in this array still compiles and
            // quietly changes which filter the service receives.
            object[] results = this.Invoke("ReturnSaleOrderSearchByteRetail", new object[] {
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
                        bOnlyReturnable,
                        bReturnsOnly,
                        bAllTypes,
                        sProductBarCode,
                        strDealerCode});
            // Decoded bytes or null, as with the other byte operations.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards all seventeen values with a null userState.
        /// </summary>
        public void ReturnSaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, bool bOnlyReturnable, bool bReturnsOnly, bool bAllTypes, string sProductBarCode, string strDealerCode) {
            this.ReturnSaleOrderSearchByteRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, bOnlyReturnable, bReturnsOnly, bAllTypes, sProductBarCode, strDealerCode, null);
        }
        
        public void ReturnSaleOrderSearchByteRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, bool bOnlyReturnable, bool bReturnsOnly, bool bAllTypes, string sProductBarCode, string strDealerCode, object userState) {
            // Lazily creates the callback for this operation only.
            if ((this.ReturnSaleOrderSearchByteRetailOperationCompleted == null)) {
                this.ReturnSaleOrderSearchByteRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnSaleOrderSearchByteRetailOperationCompleted);
            }
            // Must list the same seventeen values in the same order as the blocking method.
            // sProductBarCode comes just before strDealerCode.
            this.InvokeAsync("ReturnSaleOrderSearchByteRetail", new object[] {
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
                        bOnlyReturnable,
                        bReturnsOnly,
                        bAllTypes,
                        sProductBarCode,
                        strDealerCode}, this.ReturnSaleOrderSearchByteRetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds ReturnSaleOrderSearchByteRetailCompletedEventArgs from the framework's completion
        /// data and raises the handler when it is set.
        /// </summary>
        private void OnReturnSaleOrderSearchByteRetailOperationCompleted(object arg) {
            if ((this.returnSaleOrderSearchByteRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.returnSaleOrderSearchByteRetailCompleted(this, new ReturnSaleOrderSearchByteRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// DataSet search scoped to one customer, using the default wire names
        /// SaleOrderSearchForCustomer and SaleOrderSearchForCustomerResult. The ten-argument
        /// overload further down shares its C# name but is a separate operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForCustomer(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string strDealerCode) {
            // Nine values, with ChannelID placed just before strDealerCode.
            object[] results = this.Invoke("SaleOrderSearchForCustomer", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        strDealerCode});
            // Casts the single returned value to DataSet; null stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Unlike the overload below, this Async method has no numeric suffix and maps only to the
        /// nine-argument operation.
        /// </summary>
        public void SaleOrderSearchForCustomerAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string strDealerCode) {
            this.SaleOrderSearchForCustomerAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode, null);
        }
        
        public void SaleOrderSearchForCustomerAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string strDealerCode, object userState) {
            // Creates the callback for the nine-argument customer search on first use.
            if ((this.SaleOrderSearchForCustomerOperationCompleted == null)) {
                this.SaleOrderSearchForCustomerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerOperationCompleted);
            }
            // Uses the plain SaleOrderSearchForCustomer key, matching the blocking method that has
            // no MessageName override.
            this.InvokeAsync("SaleOrderSearchForCustomer", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        strDealerCode}, this.SaleOrderSearchForCustomerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises only the nine-argument customer handler, never the SaleOrderSearchForCustomer1
        /// handler.
        /// </summary>
        private void OnSaleOrderSearchForCustomerOperationCompleted(object arg) {
            if ((this.saleOrderSearchForCustomerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForCustomerCompleted(this, new SaleOrderSearchForCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName SaleOrderSearchForCustomer1 separates this overload from the nine-argument
        /// one. On the wire it is the SaleOrderSearchForCustomerRetail operation, and its DataSet
        /// is read from SaleOrderSearchForCustomerRetailResult. A call that passes the extra
        /// bAllTypes bool resolves here; leaving it out selects the other overload.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForCustomer1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetail", RequestElementName="SaleOrderSearchForCustomerRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForCustomerRetailResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailResult")]
        public System.Data.DataSet SaleOrderSearchForCustomer(
                    int CustomerID, 
                    int SiteID, 
                    int OrderStatusID, 
                    System.DateTime StartDate, 
                    System.DateTime EndDate, 
                    string ProductCode, 
                    int EmployeeID, 
                    int ChannelID, 
                    bool bAllTypes, 
                    string strDealerCode) {
            // Ten values. bAllTypes sits between ChannelID and strDealerCode, matching the
            // parameter list above.
            object[] results = this.Invoke("SaleOrderSearchForCustomer1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        strDealerCode});
            // Casts the returned value to DataSet, giving null when the entry is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Async entry for this overload. Its name carries the 1 suffix from the MessageName,
        /// unlike the blocking method.
        /// </summary>
        public void SaleOrderSearchForCustomer1Async(
                    int CustomerID, 
                    int SiteID, 
                    int OrderStatusID, 
                    System.DateTime StartDate, 
                    System.DateTime EndDate, 
                    string ProductCode, 
                    int EmployeeID, 
                    int ChannelID, 
                    bool bAllTypes, 
                    string strDealerCode) {
            this.SaleOrderSearchForCustomer1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, strDealerCode, null);
        }
        
        public void SaleOrderSearchForCustomer1Async(
                    int CustomerID, 
                    int SiteID, 
                    int OrderStatusID, 
                    System.DateTime StartDate, 
                    System.DateTime EndDate, 
                    string ProductCode, 
                    int EmployeeID, 
                    int ChannelID, 
                    bool bAllTypes, 
                    string strDealerCode, 
                    object userState) {
            // Uses a callback field separate from the nine-argument search, so the two operations
            // complete into different handlers.
            if ((this.SaleOrderSearchForCustomer1OperationCompleted == null)) {
                this.SaleOrderSearchForCustomer1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomer1OperationCompleted);
            }
            // Passes the SaleOrderSearchForCustomer1 key so the request is built from the
            // ten-parameter method and sent as SaleOrderSearchForCustomerRetail.
            this.InvokeAsync("SaleOrderSearchForCustomer1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        strDealerCode}, this.SaleOrderSearchForCustomer1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data into SaleOrderSearchForCustomer1CompletedEventArgs and raises
        /// the handler only when one is set.
        /// </summary>
        private void OnSaleOrderSearchForCustomer1OperationCompleted(object arg) {
            if ((this.saleOrderSearchForCustomer1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForCustomer1Completed(this, new SaleOrderSearchForCustomer1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The widest DataSet search here, with fifteen parameters including CustomerCode and
        /// CustomerOrderReferenece. There are no MessageName or element overrides, so the wire
        /// names default to SaleOrderSearchForChannel and SaleOrderSearchForChannelResult.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannel(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode) {
            // Values go in declaration order. The last three are all strings, so reordering them
            // compiles but sends each under the wrong element name.
            object[] results = this.Invoke("SaleOrderSearchForChannel", new object[] {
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
                        strDealerCode});
            // The whole DataSet from the single result entry, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as userState to the overload that takes a state object; that overload starts
        /// the request.
        /// </summary>
        public void SaleOrderSearchForChannelAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode) {
            this.SaleOrderSearchForChannelAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, null);
        }
    }
}
