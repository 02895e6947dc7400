/*
 * Calls a remote web service over SOAP to run product searches and returns each result either as a
 * DataSet or as a byte array sent base64-encoded. Each blocking method puts its arguments into an
 * object array in declared order and passes it to the inherited Invoke. Invoke serializes the
 * array using that method's SOAP attributes, waits for the reply, and returns the response parts
 * with the result first. Six of the seven operations also have an Async pair. Its short overload
 * forwards a null user state, and its long overload creates a per-operation SendOrPostCallback on
 * first use and calls InvokeAsync. When the call ends, that callback wraps the outcome in typed
 * event args and raises the operation's handler. The two ProductSearchChannel overloads share one
 * C# name and are told apart by their WebMethod MessageName, which is also the name handed to
 * Invoke.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback given to InvokeAsync for ProductSearchRetail2. It stays null until
        /// the first ProductSearchRetail2Async call creates it. The same delegate is then reused,
        /// so every completion of that operation goes through
        /// OnProductSearchRetail2OperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchRetail2OperationCompleted;
        
        /// <summary>
        /// Completion callback for ProductSearchRetailByte, created on the first async call in the
        /// same way and pointing at OnProductSearchRetailByteOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchRetailByteOperationCompleted;
        
        /// <summary>
        /// Completion callback for ProductSearchRetailByte2, created on first use and pointing at
        /// OnProductSearchRetailByte2OperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchRetailByte2OperationCompleted;
        
        /// <summary>
        /// Completion callback for ProductSearchChannelForNetDelaers, created on first use and
        /// pointing at OnProductSearchChannelForNetDelaersOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelForNetDelaersOperationCompleted;
        
        /// <summary>
        /// Completion callback for ProductSearchWithFCColumn, created on first use and pointing at
        /// OnProductSearchWithFCColumnOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchWithFCColumnOperationCompleted;
        
        /// <summary>
        /// Completion callback for the ProductSearchChannel1 message, meaning the
        /// ProductSearchChannel overload without FulfillmentSiteID. It is created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannel1OperationCompleted;
        
        /// <summary>
        /// Handler raised by OnProductSearchRetail2OperationCompleted. While it is null, a finished
        /// async ProductSearchRetail2 call raises nothing, and its result, error or cancellation is
        /// dropped silently.
        /// </summary>
        private ProductSearchRetail2CompletedEventHandler productSearchRetail2Completed;
        
        /// <summary>
        /// Handler for finished ProductSearchRetailByte calls. If it is null, the outcome of an
        /// async call is discarded.
        /// </summary>
        private ProductSearchRetailByteCompletedEventHandler productSearchRetailByteCompleted;
        
        /// <summary>
        /// Handler for finished ProductSearchRetailByte2 calls. If it is null, the outcome of an
        /// async call is discarded.
        /// </summary>
        private ProductSearchRetailByte2CompletedEventHandler productSearchRetailByte2Completed;
        
        /// <summary>
        /// Handler for finished ProductSearchChannelForNetDelaers calls. If it is null, the outcome
        /// of an async call is discarded.
        /// </summary>
        private ProductSearchChannelForNetDelaersCompletedEventHandler productSearchChannelForNetDelaersCompleted;
        
        /// <summary>
        /// Handler for finished ProductSearchWithFCColumn calls. If it is null, the outcome of an
        /// async call is discarded.
        /// </summary>
        private ProductSearchWithFCColumnCompletedEventHandler productSearchWithFCColumnCompleted;
        
        /// <summary>
        /// Handler for finished ProductSearchChannel1 calls. If it is null, the outcome of an async
        /// call is discarded.
        /// </summary>
        private ProductSearchChannel1CompletedEventHandler productSearchChannel1Completed;
        
        /// <summary>
        /// Blocking search that returns a DataSet. The document/literal wrapped binding makes the
        /// 18 parameters child elements of a single request element named after the operation, in
        /// the order declared here. bActive is an int, not a bool, and travels as an integer.
        /// Invoke blocks until the reply arrives and throws if the service returns a SOAP fault or
        /// the HTTP call fails.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetail2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchRetail2(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            // Invoke maps array entries to this method's parameters by position, not by name.
            // Swapping two same-typed entries, such as iSupplierID and bActive, would still
            // compile but would send each value under the other's element. The string names the
            // method whose SOAP metadata Invoke uses.
            object[] results = this.Invoke("ProductSearchRetail2", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        iProductTypeID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode});
            // With a wrapped response, the deserialized return value is the first entry of the
            // results array. Only that entry is read and cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the userState overload with null, so handlers get a null UserState and
        /// cannot use it to tell overlapping calls of this operation apart.
        /// </summary>
        public void ProductSearchRetail2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            this.ProductSearchRetail2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ProductSearchRetail2, with the same 18 arguments in the same order.
        /// InvokeAsync carries userState unchanged into the completion args, so a caller running
        /// several searches at once can match each completion to its request.
        /// </summary>
        public void ProductSearchRetail2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode, object userState) {
            // The callback is built only the first time this operation is started asynchronously
            // on this client instance, and later calls reuse the stored delegate.
            if ((this.ProductSearchRetail2OperationCompleted == null)) {
                this.ProductSearchRetail2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchRetail2OperationCompleted);
            }
            // Passes the synchronous method's name so InvokeAsync applies ProductSearchRetail2's
            // SOAP attributes. The argument array must therefore keep exactly that method's
            // parameter order, followed by the callback and the caller's state.
            this.InvokeAsync("ProductSearchRetail2", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        iProductTypeID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode}, this.ProductSearchRetail2OperationCompleted, userState);
        }
        
        /// <summary>
        /// InvokeAsync runs this when the call ends. It posts through the synchronization context
        /// captured when the call started, so in a UI application it runs on the thread that began
        /// the search. arg is always the InvokeCompletedEventArgs built by InvokeAsync.
        /// </summary>
        private void OnProductSearchRetail2OperationCompleted(object arg) {
            // Checks for a subscriber before doing any work. With no subscriber, the reply or the
            // error is simply not reported.
            if ((this.productSearchRetail2Completed != null)) {
                // The callback signature is object, so the completion data must be cast back to
                // the InvokeCompletedEventArgs that InvokeAsync supplies.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies Results, Error, Cancelled and UserState into the typed args. The handler
                // runs for failed and cancelled calls too, so it should look at Error and
                // Cancelled before using the result.
                this.productSearchRetail2Completed(this, new ProductSearchRetail2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking search that returns raw bytes. The base64Binary data type on the return value
        /// makes the serializer carry the array as base64 text in the response element and decode
        /// it back to a byte array here. It takes 17 parameters, the ProductSearchRetail2 list
        /// without iProductTypeID, and returns the bytes without interpreting them.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetailByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchRetailByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            // Because iProductTypeID is absent, sBarcode sits at index 8 here but at index 9 in
            // ProductSearchRetail2. Code that builds arguments for both methods cannot share one
            // array layout.
            object[] results = this.Invoke("ProductSearchRetailByte", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode});
            // Index 0 holds the already-decoded byte array from the response element.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, so completions of this overload carry no caller state.
        /// </summary>
        public void ProductSearchRetailByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            this.ProductSearchRetailByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking ProductSearchRetailByte. The 17 arguments follow the synchronous order, and
        /// userState returns unchanged in the completion args.
        /// </summary>
        public void ProductSearchRetailByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode, object userState) {
            // Builds the completion delegate on first async use and reuses it afterwards.
            if ((this.ProductSearchRetailByteOperationCompleted == null)) {
                this.ProductSearchRetailByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchRetailByteOperationCompleted);
            }
            // The operation name selects ProductSearchRetailByte's SOAP metadata, including its
            // base64Binary return mapping, so the async result is decoded the same way as the
            // blocking one.
            this.InvokeAsync("ProductSearchRetailByte", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode}, this.ProductSearchRetailByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised through the captured synchronization context when an async
        /// ProductSearchRetailByte call finishes. It does nothing if no handler is set.
        /// </summary>
        private void OnProductSearchRetailByteOperationCompleted(object arg) {
            // Only casts and wraps the completion data when someone is listening.
            if ((this.productSearchRetailByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed through as well, so the handler is called whether
                // the search succeeded, failed or was cancelled.
                this.productSearchRetailByteCompleted(this, new ProductSearchRetailByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Byte-array version of ProductSearchRetail2. It takes the same 18 parameters in the same
        /// order, including iProductTypeID, which ProductSearchRetailByte does not take. Only the
        /// return type and its base64 encoding on the wire differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetailByte2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchRetailByte2(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            // This layout matches ProductSearchRetail2 index for index, with sBarcode at 9 and
            // strDealerCode at 17. It does not match ProductSearchRetailByte, which is one entry
            // shorter.
            object[] results = this.Invoke("ProductSearchRetailByte2", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        iProductTypeID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode});
            // The first response part is the decoded byte array and is returned as received.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSearchRetailByte2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            this.ProductSearchRetailByte2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking ProductSearchRetailByte2. It takes the same 18 arguments plus an optional
        /// userState that is echoed back in the completion args.
        /// </summary>
        public void ProductSearchRetailByte2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, int iProductTypeID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode, object userState) {
            // Creates the completion delegate once per client instance, on the first async call of
            // this operation.
            if ((this.ProductSearchRetailByte2OperationCompleted == null)) {
                this.ProductSearchRetailByte2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchRetailByte2OperationCompleted);
            }
            // Passes the blocking method's name so its SOAP and base64 settings apply. The
            // argument order must stay identical to ProductSearchRetailByte2's parameter list.
            this.InvokeAsync("ProductSearchRetailByte2", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        iProductTypeID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        strDealerCode}, this.ProductSearchRetailByte2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when an async ProductSearchRetailByte2 call finishes. It raises the typed handler
        /// only if one is set.
        /// </summary>
        private void OnProductSearchRetailByte2OperationCompleted(object arg) {
            if ((this.productSearchRetailByte2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion data in the operation's own args type, keeping error,
                // cancellation and user state alongside the results.
                this.productSearchRetailByte2Completed(this, new ProductSearchRetailByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking byte-array search with 37 parameters. The first 16 match
        /// ProductSearchRetailByte's list up to iProductTariffID, and 21 channel, pricing, customer
        /// and date filters follow. Both sManufacturer and ManufacturerID are sent. The DateTime
        /// and bool parameters are value types, so SaleDate, DateFrom, DateTo and both flags are
        /// always included in the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelForNetDelaers", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchChannelForNetDelaers(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Indices 0 to 15 repeat the ProductSearchRetailByte prefix. SearchType is at 16,
            // SaleDate at 31, IsPurchasedByCustomer at 32 and DealerCode last at 36. Changing this
            // order would misplace values that share a type, because binding is positional.
            object[] results = this.Invoke("ProductSearchChannelForNetDelaers", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        SaleDate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // Returns the base64-decoded reply bytes from the first response part.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards all 37 arguments with a null userState.
        /// </summary>
        public void ProductSearchChannelForNetDelaersAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            this.ProductSearchChannelForNetDelaersAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form taking the same 37 arguments. userState travels through InvokeAsync
        /// and comes back in the completion args.
        /// </summary>
        public void ProductSearchChannelForNetDelaersAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // The completion delegate is created on the first async use of this operation and kept
            // for later calls.
            if ((this.ProductSearchChannelForNetDelaersOperationCompleted == null)) {
                this.ProductSearchChannelForNetDelaersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelForNetDelaersOperationCompleted);
            }
            // Uses the blocking method's name and its exact 37-entry order so InvokeAsync applies
            // the same SOAP mapping and base64 return handling.
            this.InvokeAsync("ProductSearchChannelForNetDelaers", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        SaleDate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode}, this.ProductSearchChannelForNetDelaersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when an async ProductSearchChannelForNetDelaers call finishes. It does nothing
        /// unless a handler is attached.
        /// </summary>
        private void OnProductSearchChannelForNetDelaersOperationCompleted(object arg) {
            if ((this.productSearchChannelForNetDelaersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results, error, cancellation and user state to the handler, which is
                // raised on failure as well as on success.
                this.productSearchChannelForNetDelaersCompleted(this, new ProductSearchChannelForNetDelaersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The same search as ProductSearchChannelForNetDelaers with one extra decimal,
        /// ExchangeRate, inserted right after SaleDate, for 38 parameters in all. The result is
        /// again a byte array carried as base64.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchWithFCColumn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchWithFCColumn(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // ExchangeRate takes index 32, which shifts IsPurchasedByCustomer to 33, DateFrom to
            // 34, DateTo to 35, PurchasedCustomerID to 36 and DealerCode to 37. This is one
            // position later than in ProductSearchChannelForNetDelaers.
            object[] results = this.Invoke("ProductSearchWithFCColumn", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        SaleDate,
                        ExchangeRate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // Returns the decoded bytes taken from index 0 of the response parts.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards the 38 arguments with a null userState.
        /// </summary>
        public void ProductSearchWithFCColumnAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            this.ProductSearchWithFCColumnAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form with the same 38 arguments, including ExchangeRate, plus a userState
        /// returned in the completion args.
        /// </summary>
        public void ProductSearchWithFCColumnAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // Lazily creates the completion delegate for this operation and reuses it on later
            // calls.
            if ((this.ProductSearchWithFCColumnOperationCompleted == null)) {
                this.ProductSearchWithFCColumnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchWithFCColumnOperationCompleted);
            }
            // Passes the blocking method's name and the same 38-entry order, so the async request
            // is serialized exactly like the blocking one.
            this.InvokeAsync("ProductSearchWithFCColumn", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        SaleDate,
                        ExchangeRate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode}, this.ProductSearchWithFCColumnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when an async ProductSearchWithFCColumn call finishes. It raises the typed
        /// handler only if one is set.
        /// </summary>
        private void OnProductSearchWithFCColumnOperationCompleted(object arg) {
            if ((this.productSearchWithFCColumnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands on results, error, cancellation and user state, so the handler must check
                // Error and Cancelled before using the result.
                this.productSearchWithFCColumnCompleted(this, new ProductSearchWithFCColumnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// First of two ProductSearchChannel overloads, returning a DataSet and taking 36
        /// parameters: the ProductSearchChannelForNetDelaers list without SaleDate. MessageName
        /// gives it the unique name ProductSearchChannel1 inside the client. Meanwhile the SOAP
        /// action, RequestElementName and ResponseElementName keep the wire names
        /// ProductSearchChannel and ProductSearchChannelResponse, and the return element is named
        /// ProductSearchChannelResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchChannel1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannel", RequestElementName="ProductSearchChannel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelResult")]
        public System.Data.DataSet ProductSearchChannel(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Invoke receives the MessageName rather than the shared C# name, because that name
            // alone identifies which overload's metadata to use. Without SaleDate,
            // IsPurchasedByCustomer moves up to index 31 and DealerCode sits last at 35.
            object[] results = this.Invoke("ProductSearchChannel1", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // The first response part, read from the ProductSearchChannelResult element, is cast
            // to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Async entry point named after the MessageName, so it is not itself an overload of
        /// ProductSearchChannel. It forwards the 36 arguments with a null userState.
        /// </summary>
        public void ProductSearchChannel1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            this.ProductSearchChannel1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the 36-parameter ProductSearchChannel. userState is passed through
        /// unchanged to the completion args.
        /// </summary>
        public void ProductSearchChannel1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // The completion delegate is created on first async use and reused for every later
            // ProductSearchChannel1Async call.
            if ((this.ProductSearchChannel1OperationCompleted == null)) {
                this.ProductSearchChannel1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannel1OperationCompleted);
            }
            // Uses "ProductSearchChannel1" so InvokeAsync picks the 36-parameter overload's wire
            // names. Passing "ProductSearchChannel" would not single out either overload.
            this.InvokeAsync("ProductSearchChannel1", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode}, this.ProductSearchChannel1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when an async ProductSearchChannel1 call finishes. It does nothing unless a
        /// handler is attached.
        /// </summary>
        private void OnProductSearchChannel1OperationCompleted(object arg) {
            if ((this.productSearchChannel1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome, including any error or cancellation and the caller's state,
                // in the args type for this message.
                this.productSearchChannel1Completed(this, new ProductSearchChannel1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Second ProductSearchChannel overload, with 37 parameters. It adds an int
        /// FulfillmentSiteID after BusinessTypeID and is sent as the separate
        /// ProductSearchChannelWithFulfillmentSiteID operation. C# picks between the two overloads
        /// by argument count and types, so supplying FulfillmentSiteID routes a call here. Only a
        /// blocking form is declared for this overload.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithFulfillmentSiteID", RequestElementName="ProductSearchChannelWithFulfillmentSiteID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelWithFulfillmentSiteIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchChannel2")]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelWithFulfillmentSiteIDResult")]
        public System.Data.DataSet ProductSearchChannel(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // The MessageName ProductSearchChannel2 selects this overload's SOAP metadata.
            // FulfillmentSiteID sits at index 31, where the other overload has
            // IsPurchasedByCustomer, so IsPurchasedByCustomer moves to 32 and DealerCode ends at
            // 36.
            object[] results = this.Invoke("ProductSearchChannel2", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // The result is read from the ProductSearchChannelWithFulfillmentSiteIDResult element,
            // which is the first response part, and cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
