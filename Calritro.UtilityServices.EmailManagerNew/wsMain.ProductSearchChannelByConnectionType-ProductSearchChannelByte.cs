/*
 * Client-side SOAP proxy calls for several product search operations. Each synchronous method
 * packs its arguments in signature order, hands them to the inherited Invoke and casts the first
 * result to a DataSet or byte array. Each async pair has a short overload that adds a null user
 * state, and a full overload that lazily builds a per-operation SendOrPostCallback and starts
 * InvokeAsync. On completion that callback passes the results, error, cancellation flag and user
 * state to a handler field, but only when the field is non-null. The string given to Invoke or
 * InvokeAsync selects the operation's SOAP metadata, which is how overloads sharing a C# name are
 * told apart.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached completion callback for ProductSearchChannel2 calls. It stays null until the
        /// first full ProductSearchChannel2Async call creates it, and that one delegate is then
        /// reused by every later call on this client instance.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannel2OperationCompleted;
        /// <summary>
        /// Completion callback for ProductSearchChannelByConnectionType async calls. It is created
        /// on first use inside the full async overload and shared by all later calls made through
        /// this client.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelByConnectionTypeOperationCompleted;
        /// <summary>
        /// Completion callback registered under the ProductSearchWithFCColumn1 operation. It is
        /// built lazily by ProductSearchWithFCColumn1Async and reused afterwards, so every async
        /// call of that operation completes through the same method.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchWithFCColumn1OperationCompleted;
        /// <summary>
        /// Completion callback for ProductSearchChannelForNetDelaers1 async calls. It is created
        /// the first time the full async overload runs and reused from then on.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelForNetDelaers1OperationCompleted;
        /// <summary>
        /// Completion callback for ProductSearchChannelByte1 async calls. Like the others, it is
        /// null until the first async call and then kept for the life of the client.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelByte1OperationCompleted;

        /// <summary>
        /// Handler raised with this client as sender and typed arguments when a
        /// ProductSearchChannel2 async call finishes. While it is null the completion callback does
        /// nothing, so the result and any error from the call are dropped.
        /// </summary>
        private ProductSearchChannel2CompletedEventHandler productSearchChannel2CompletedHandler;
        /// <summary>
        /// Receives ProductSearchChannelByConnectionType completions. If it is null when the call
        /// finishes, the returned DataSet and any exception are not delivered anywhere.
        /// </summary>
        private ProductSearchChannelByConnectionTypeCompletedEventHandler productSearchChannelByConnectionTypeCompletedHandler;
        /// <summary>
        /// Receives ProductSearchWithFCColumn1 completions. The callback checks it at completion
        /// time, not at call time, so whatever value it holds when the response arrives decides who
        /// is notified.
        /// </summary>
        private ProductSearchWithFCColumn1CompletedEventHandler productSearchWithFCColumn1CompletedHandler;
        /// <summary>
        /// Receives ProductSearchChannelForNetDelaers1 completions. It is read only inside the
        /// completion callback, and a null value means the outcome is discarded.
        /// </summary>
        private ProductSearchChannelForNetDelaers1CompletedEventHandler productSearchChannelForNetDelaers1CompletedHandler;
        /// <summary>
        /// Receives ProductSearchChannelByte1 completions. It is checked for null before use, and
        /// with no handler set the byte array result and any error are ignored.
        /// </summary>
        private ProductSearchChannelByte1CompletedEventHandler productSearchChannelByte1CompletedHandler;

        /// <remarks/>
        public void ProductSearchChannel2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Forwards all 37 search arguments unchanged and adds a null user state. Completions
            // of calls started here therefore carry no token, so a caller that runs overlapping
            // searches and needs to match each result to its request should use the overload
            // taking userState.
            this.ProductSearchChannel2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannel2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // Binds the callback only on the first async call. Later calls find it already set and
            // pass the same delegate to InvokeAsync.
            if ((this.ProductSearchChannel2OperationCompleted == null)) {
                // SendOrPostCallback takes a single object argument, which InvokeAsync fills with
                // the InvokeCompletedEventArgs for the finished call.
                this.ProductSearchChannel2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannel2OperationCompleted);
            }
            // InvokeAsync returns at once and sends the request in the background. When the call
            // finishes, the callback is posted through the synchronization context that was
            // current when the call started, and userState comes back unchanged. Values are
            // matched to the operation's parameters by position, so this 37-entry array must
            // follow the signature order exactly.
            this.InvokeAsync("ProductSearchChannel2", new object[] {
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
                        DealerCode}, this.ProductSearchChannel2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Entry point for a finished ProductSearchChannel2 call. The argument is the
        /// InvokeCompletedEventArgs built by the base class: Results holds the response values,
        /// Error holds any exception, and Cancelled reports whether the call was cancelled.
        /// </summary>
        private void OnProductSearchChannel2OperationCompleted(object arg) {
            // Without a handler the method returns without doing anything, so a failed call
            // produces no visible effect.
            if ((this.productSearchChannel2CompletedHandler != null)) {
                // The cast relies on arg coming from InvokeAsync, which always supplies
                // InvokeCompletedEventArgs here. Any other object would raise
                // InvalidCastException.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The whole Results array, Error, Cancelled and UserState are passed unchanged
                // into the typed arguments, with this client as the sender.
                this.productSearchChannel2CompletedHandler(this, new ProductSearchChannel2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByConnectionTyp" +
            "e", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchChannelByConnectionType(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID) {
            // Invoke blocks the calling thread until the response arrives or the request times
            // out, and a SOAP fault surfaces as a SoapException. This method has no
            // WebMethodAttribute, so the operation is found under its own C# name, which the
            // string matches. The 38 values are in signature order, with ConnectionTypeID as the
            // last entry.
            object[] results = this.Invoke("ProductSearchChannelByConnectionType", new object[] {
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
                        DealerCode,
                        ConnectionTypeID});
            // results[0] is the deserialized return value. A non-DataSet value makes the cast
            // throw InvalidCastException, while a null return value comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelByConnectionTypeAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID) {
            // Passes all 38 arguments, including ConnectionTypeID, with a null user state. The
            // completion event therefore cannot tell this call apart from others made the same
            // way.
            this.ProductSearchChannelByConnectionTypeAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelByConnectionTypeAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, object userState) {
            // Creates the shared callback on first use. Every later
            // ProductSearchChannelByConnectionType async call reuses the delegate held in the
            // field.
            if ((this.ProductSearchChannelByConnectionTypeOperationCompleted == null)) {
                // Binds the callback to the method that converts the base-class completion
                // arguments into ProductSearchChannelByConnectionType event arguments.
                this.ProductSearchChannelByConnectionTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelByConnectionTypeOperationCompleted);
            }
            // Starts the request without waiting. The array mirrors the synchronous method's
            // 38-entry list, and the operation name is the same, so both paths send the same
            // message shape. The callback runs after the response arrives or the call fails.
            this.InvokeAsync("ProductSearchChannelByConnectionType", new object[] {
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
                        DealerCode,
                        ConnectionTypeID}, this.ProductSearchChannelByConnectionTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a ProductSearchChannelByConnectionType async call ends. It follows the same
        /// flow as the other completion methods, but its results wrap the DataSet response.
        /// </summary>
        private void OnProductSearchChannelByConnectionTypeOperationCompleted(object arg) {
            // The handler is checked for null at completion time. Assigning it after the call
            // starts, but before the call finishes, still delivers the result.
            if ((this.productSearchChannelByConnectionTypeCompletedHandler != null)) {
                // arg is always the InvokeCompletedEventArgs that InvokeAsync passes to its
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded as they are, so the handler must check them
                // before relying on Results.
                this.productSearchChannelByConnectionTypeCompletedHandler(this, new ProductSearchChannelByConnectionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchWithFCColumn1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchWithFCColumnWithFulfil" +
            "lmentSiteID", RequestElementName="ProductSearchWithFCColumnWithFulfillmentSiteID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchWithFCColumnWithFulfillmentSiteIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchWithFCColumnWithFulfillmentSiteIDResult", DataType="base64Binary")]
        public byte[] ProductSearchWithFCColumn(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // The key ProductSearchWithFCColumn1 is the MessageName from the WebMethodAttribute,
            // not the C# name. On the wire the request element is
            // ProductSearchWithFCColumnWithFulfillmentSiteID, and all three names refer to the
            // same operation. In this list ExchangeRate is the 33rd value and FulfillmentSiteID
            // the 34th, matching the signature.
            object[] results = this.Invoke("ProductSearchWithFCColumn1", new object[] {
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
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // The response element is declared base64Binary, so the serializer has already decoded
            // the text into bytes. The array is returned as received, and a null value passes
            // through as null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchWithFCColumn1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Forwards all 39 arguments in the same order, SaleDate and ExchangeRate included, and
            // supplies null as the user state.
            this.ProductSearchWithFCColumn1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchWithFCColumn1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, decimal ExchangeRate, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // Lazily creates the callback used by every ProductSearchWithFCColumn1 async call on
            // this client.
            if ((this.ProductSearchWithFCColumn1OperationCompleted == null)) {
                // Binds the callback to the completion method for this operation.
                this.ProductSearchWithFCColumn1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchWithFCColumn1OperationCompleted);
            }
            // Uses the same ProductSearchWithFCColumn1 key as the synchronous call, so both paths
            // share one set of SOAP metadata and one wire element name. ExchangeRate comes before
            // FulfillmentSiteID here, as in the signature.
            this.InvokeAsync("ProductSearchWithFCColumn1", new object[] {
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
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode}, this.ProductSearchWithFCColumn1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for ProductSearchWithFCColumn1. The response bytes are inside
        /// invokeArgs.Results, still undecoded by this proxy beyond base64.
        /// </summary>
        private void OnProductSearchWithFCColumn1OperationCompleted(object arg) {
            // With no handler set the finished call is ignored, and its error, if any, is lost.
            if ((this.productSearchWithFCColumn1CompletedHandler != null)) {
                // The argument type is fixed by InvokeAsync, which always passes
                // InvokeCompletedEventArgs to the callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState go unchanged into the typed arguments
                // for the handler.
                this.productSearchWithFCColumn1CompletedHandler(this, new ProductSearchWithFCColumn1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchChannelForNetDelaers1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelForNetDelaersWi" +
            "thFulfillmentSiteID", RequestElementName="ProductSearchChannelForNetDelaersWithFulfillmentSiteID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult", DataType="base64Binary")]
        public byte[] ProductSearchChannelForNetDelaers(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, int FulfillmentSiteID, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Same 39 kinds of values as ProductSearchWithFCColumn, but here FulfillmentSiteID is
            // the 33rd entry and ExchangeRate the 34th, following this method's own signature. The
            // key is the MessageName ProductSearchChannelForNetDelaers1, while the wire element is
            // ProductSearchChannelForNetDelaersWithFulfillmentSiteID. Swapping two entries would
            // send each value under the other parameter's element, because position decides the
            // mapping.
            object[] results = this.Invoke("ProductSearchChannelForNetDelaers1", new object[] {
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
                        FulfillmentSiteID,
                        ExchangeRate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode});
            // The decoded base64Binary response is returned as a byte array with no further
            // processing. A null results[0] yields null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelForNetDelaers1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, int FulfillmentSiteID, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Passes the 39 arguments through in the order FulfillmentSiteID then ExchangeRate,
            // unlike the ProductSearchWithFCColumn1 overloads, and adds a null user state.
            this.ProductSearchChannelForNetDelaers1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, FulfillmentSiteID, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelForNetDelaers1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, System.DateTime SaleDate, int FulfillmentSiteID, decimal ExchangeRate, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // Builds the ProductSearchChannelForNetDelaers1 callback the first time and keeps it
            // for later calls.
            if ((this.ProductSearchChannelForNetDelaers1OperationCompleted == null)) {
                // Binds the callback to the matching completion method.
                this.ProductSearchChannelForNetDelaers1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelForNetDelaers1OperationCompleted);
            }
            // Starts the call in the background under the same MessageName as the synchronous
            // method. The array must keep FulfillmentSiteID before ExchangeRate to line up with
            // the operation's parameter list.
            this.InvokeAsync("ProductSearchChannelForNetDelaers1", new object[] {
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
                        FulfillmentSiteID,
                        ExchangeRate,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerCode}, this.ProductSearchChannelForNetDelaers1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for ProductSearchChannelForNetDelaers1. It converts the base-class
        /// arguments into the operation's typed event arguments.
        /// </summary>
        private void OnProductSearchChannelForNetDelaers1OperationCompleted(object arg) {
            // Only a non-null handler is called. Otherwise the bytes returned and any error are
            // dropped.
            if ((this.productSearchChannelForNetDelaers1CompletedHandler != null)) {
                // InvokeAsync supplies InvokeCompletedEventArgs as the callback argument, which is
                // what this cast expects.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The user state given to the full async overload reappears here, so the handler
                // can match the completion to its request.
                this.productSearchChannelForNetDelaers1CompletedHandler(this, new ProductSearchChannelForNetDelaers1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByte", RequestElementName="ProductSearchChannelByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelByteResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchChannelByte1")]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteResult", DataType="base64Binary")]
        public byte[] ProductSearchChannelByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Two C# overloads are named ProductSearchChannelByte: this one takes 36 arguments,
            // the other takes 37. The compiler picks by argument count, and the proxy finds this
            // one's metadata through the MessageName ProductSearchChannelByte1. For example, a
            // call whose 32nd argument is the bool IsPurchasedByCustomer comes here, while an int
            // FulfillmentSiteID in that slot selects the other overload. The wire element is
            // ProductSearchChannelByte.
            object[] results = this.Invoke("ProductSearchChannelByte1", new object[] {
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
            // results[0] holds the base64-decoded bytes of ProductSearchChannelByteResult. They
            // are returned as is.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelByte1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Forwards the 36 arguments, which have no FulfillmentSiteID, and sets the user state
            // to null.
            this.ProductSearchChannelByte1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelByte1Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // Lazily creates the ProductSearchChannelByte1 callback, which is then shared by all
            // later async calls of this operation.
            if ((this.ProductSearchChannelByte1OperationCompleted == null)) {
                // Binds the callback to OnProductSearchChannelByte1OperationCompleted.
                this.ProductSearchChannelByte1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelByte1OperationCompleted);
            }
            // Uses the key ProductSearchChannelByte1, so the async call reaches the same
            // 36-parameter operation as the synchronous overload with that MessageName, not the
            // FulfillmentSiteID variant.
            this.InvokeAsync("ProductSearchChannelByte1", new object[] {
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
                        DealerCode}, this.ProductSearchChannelByte1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for ProductSearchChannelByte1. It follows the same null check and
        /// conversion as the other operations in this class.
        /// </summary>
        private void OnProductSearchChannelByte1OperationCompleted(object arg) {
            // A null handler means the result of this call is not reported anywhere.
            if ((this.productSearchChannelByte1CompletedHandler != null)) {
                // The cast expects the InvokeCompletedEventArgs that InvokeAsync always passes to
                // its callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded without inspection, leaving the handler to
                // decide how to treat a failed or cancelled search.
                this.productSearchChannelByte1CompletedHandler(this, new ProductSearchChannelByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByteWithFulfill" +
            "mentSiteID", RequestElementName="ProductSearchChannelByteWithFulfillmentSiteID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelByteWithFulfillmentSiteIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchChannelByte2")]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteWithFulfillmentSiteIDResult", DataType="base64Binary")]
        public byte[] ProductSearchChannelByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Uses the MessageName ProductSearchChannelByte2 and the wire element
            // ProductSearchChannelByteWithFulfillmentSiteID. FulfillmentSiteID is the 32nd entry,
            // directly after BusinessTypeID, and that inserted value is the only difference from
            // the 36-entry array of the other overload.
            object[] results = this.Invoke("ProductSearchChannelByte2", new object[] {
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
            // The decoded response bytes come back unchanged. A return value of another type would
            // make this cast throw InvalidCastException.
            return ((byte[])(results[0]));
        }
    }
}
