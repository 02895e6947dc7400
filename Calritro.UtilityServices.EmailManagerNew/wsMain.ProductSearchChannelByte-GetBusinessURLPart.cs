/*
 * Calls eight operations of a remote SOAP service over HTTP, as one part of the wsMain client
 * proxy. Each operation has three entry points: a blocking method that passes its arguments to
 * Invoke and casts the first returned value, and two async overloads that send the same arguments
 * through InvokeAsync. When an async call finishes, a private completion method wraps the
 * framework's InvokeCompletedEventArgs in an operation-specific args type and calls the handler
 * stored in that operation's handler field. Each operation keeps its own pair of fields, a cached
 * SendOrPostCallback and a completion handler, so completions of different operations reach
 * different handlers. A handler must be stored before an async call completes, or that call's
 * result is dropped.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{
    using System.Data;

    using Calritro.APP.Utility;

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol
    {
        /// <summary>
        /// Cached dispatcher for ProductSearchChannelByte completions. It stays null until the
        /// first async call of that operation builds it, and every later call on this instance
        /// reuses it.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelByteOperationCompleted;

        /// <summary>
        /// Cached dispatcher for ProductSearchChannel completions, built lazily by the userState
        /// overload of ProductSearchChannelAsync.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelOperationCompleted;

        /// <summary>
        /// Cached dispatcher for GetNetworkIntegTransaction completions; it points at
        /// OnGetNetworkIntegTransactionOperationCompleted once built.
        /// </summary>
        private System.Threading.SendOrPostCallback GetNetworkIntegTransactionOperationCompleted;

        /// <summary>
        /// Cached dispatcher for ConnectionProductSearchByConnectionTypeAndPrepay completions,
        /// created on that operation's first async call.
        /// </summary>
        private System.Threading.SendOrPostCallback ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted;

        /// <summary>
        /// Cached dispatcher for the byte-array connection search; it is kept apart from the
        /// DataSet variant's field below so the two searches reach different handlers.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted;

        /// <summary>
        /// Cached dispatcher for the DataSet form of the connection search.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchConnectionsWithNetworkIntegTransactionOperationCompleted;

        /// <summary>
        /// Cached dispatcher for GetReferenceData completions, built by the three-argument
        /// GetReferenceDataAsync.
        /// </summary>
        private System.Threading.SendOrPostCallback GetReferenceDataOperationCompleted;

        /// <summary>
        /// Cached dispatcher for GetBusinessURLPart completions, built by
        /// GetBusinessURLPartAsync(object).
        /// </summary>
        private System.Threading.SendOrPostCallback GetBusinessURLPartOperationCompleted;

        /// <summary>
        /// Handler called by OnProductSearchChannelByteOperationCompleted. While it is null, a
        /// finished async search is discarded without notice, including any error that search
        /// carried.
        /// </summary>
        private ProductSearchChannelByteCompletedEventHandler productSearchChannelByteCompleted;

        /// <summary>
        /// Handler for ProductSearchChannel completions; the arguments it receives carry the raw
        /// results array holding the DataSet.
        /// </summary>
        private ProductSearchChannelCompletedEventHandler productSearchChannelCompleted;

        /// <summary>
        /// Handler for GetNetworkIntegTransaction completions; it is called with this proxy as
        /// sender.
        /// </summary>
        private GetNetworkIntegTransactionCompletedEventHandler getNetworkIntegTransactionCompleted;

        /// <summary>
        /// Handler for ConnectionProductSearchByConnectionTypeAndPrepay completions. If it is left
        /// null, async results for that search are dropped.
        /// </summary>
        private ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler connectionProductSearchByConnectionTypeAndPrepayCompleted;

        /// <summary>
        /// Handler for the byte-array connection search; it is kept separate from the DataSet
        /// variant's handler.
        /// </summary>
        private SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler searchConnectionsWithNetworkIntegTransactionByteCompleted;

        /// <summary>
        /// Handler for SearchConnectionsWithNetworkIntegTransaction completions.
        /// </summary>
        private SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler searchConnectionsWithNetworkIntegTransactionCompleted;

        /// <summary>
        /// Handler for GetReferenceData completions.
        /// </summary>
        private GetReferenceDataCompletedEventHandler getReferenceDataCompleted;

        /// <summary>
        /// Handler for GetBusinessURLPart completions; its args wrap a results array whose only
        /// entry is the returned string.
        /// </summary>
        private GetBusinessURLPartCompletedEventHandler getBusinessURLPartCompleted;

        /// <summary>
        /// Sends the product search as the ProductSearchChannelByteWithConnectionType SOAP action
        /// and returns the result element decoded from base64 into a byte array. The wire request
        /// element comes from the attribute, not from the C# method name, so renaming the method
        /// does not change the message. Invoke blocks the calling thread until the response arrives
        /// or the proxy's Timeout elapses, and a SOAP fault from the server is thrown as an
        /// exception.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByteWithConnectionType", RequestElementName="ProductSearchChannelByteWithConnectionType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelByteWithConnectionTypeResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteWithConnectionTypeResult", DataType="base64Binary")]
        public byte[] ProductSearchChannelByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay) {
            // Invoke finds this method's SOAP metadata by the name passed here, so the string must
            // equal the C# method name. The 39 values are serialized in array order against the
            // parameter list, so a new parameter must be added at the same position in both
            // places.
            object[] results = this.Invoke("ProductSearchChannelByte", new object[] {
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
                        ConnectionTypeID,
                        bprepay});
            // The method has no out or ref parameters, so the results array holds just the return
            // value at index 0. The base64 text is already decoded at this point, so the cast
            // yields the raw bytes.
            return ((byte[])(results[0]));
        }

        /// <summary>
        /// Starts the same request with a null userState, so the completion carries no state object
        /// that could tell it apart from other calls.
        /// </summary>
        public void ProductSearchChannelByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay) {
            // Delegates to the userState overload, so the callback setup happens in one place.
            this.ProductSearchChannelByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay, null);
        }

        /// <summary>
        /// Starts the search without blocking. Data, an error or a cancellation all arrive later
        /// through OnProductSearchChannelByteOperationCompleted instead of as a return value or a
        /// thrown exception. userState travels with the call and comes back in the completion
        /// arguments, so a caller can match each result to its request.
        /// </summary>
        public void ProductSearchChannelByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay, object userState) {
            // Builds the callback delegate only once per proxy instance.
            if ((this.ProductSearchChannelByteOperationCompleted == null)) {
                // Binds the callback to this instance's completion method, which later reads the
                // handler field as it stands when the call finishes, not when the call starts.
                this.ProductSearchChannelByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelByteOperationCompleted);
            }
            // InvokeAsync captures the caller's synchronization context and posts the completion
            // to it, so in a UI application the handler runs on the thread that started the call.
            // The method name selects the blocking ProductSearchChannelByte metadata, so this
            // array must follow that method's parameter order.
            this.InvokeAsync("ProductSearchChannelByte", new object[] {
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
                        ConnectionTypeID,
                        bprepay
                    }, this.ProductSearchChannelByteOperationCompleted, userState);
        }

        /// <summary>
        /// Receives the completion that InvokeAsync posts as a plain object and passes it to the
        /// stored handler, with this proxy as sender.
        /// </summary>
        private void OnProductSearchChannelByteOperationCompleted(object arg) {
            // Tests the handler first, so no args object is built and nothing is raised when no
            // one is listening.
            if ((this.productSearchChannelByteCompleted != null)) {
                // InvokeAsync posts an InvokeCompletedEventArgs to this callback, so the cast
                // matches what arrives here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies Results, Error, Cancelled and UserState into the operation-specific args.
                // When Error is set or Cancelled is true, the results are not a normal reply, so
                // handlers should check those two first.
                this.productSearchChannelByteCompleted(this, new ProductSearchChannelByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Runs the same 39-parameter search as ProductSearchChannelByte, but under the
        /// ProductSearchChannelWithConnectionType action, and reads the result element back as a
        /// DataSet instead of base64 bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithConnectionType", RequestElementName="ProductSearchChannelWithConnectionType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchChannelWithConnectionTypeResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelWithConnectionTypeResult")]
        public System.Data.DataSet ProductSearchChannel(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay) {
            // The name picks this method's own attribute, not the Byte variant's, even though both
            // send the same argument array.
            object[] results = this.Invoke("ProductSearchChannel", new object[] {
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
                        ConnectionTypeID,
                        bprepay});
            // XmlSerializer rebuilds the DataSet from the response XML, so its tables and columns
            // follow whatever schema the service sends.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Overload with a null userState for callers who run one search at a time.
        /// </summary>
        public void ProductSearchChannelAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay) {
            this.ProductSearchChannelAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay, null);
        }

        /// <summary>
        /// Non-blocking form of ProductSearchChannel. Its outcome reaches
        /// productSearchChannelCompleted through OnProductSearchChannelOperationCompleted.
        /// </summary>
        public void ProductSearchChannelAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, bool bprepay, object userState) {
            // Creates this operation's callback on first use and keeps it for later calls.
            if ((this.ProductSearchChannelOperationCompleted == null)) {
                this.ProductSearchChannelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelOperationCompleted);
            }
            // The array mirrors the blocking method's parameter list item for item; an entry out
            // of place would be written under the wrong element.
            this.InvokeAsync("ProductSearchChannel", new object[] {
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
                        ConnectionTypeID,
                        bprepay
                    }, this.ProductSearchChannelOperationCompleted, userState);
        }

        /// <summary>
        /// Raises productSearchChannelCompleted for a finished ProductSearchChannel call, and does
        /// nothing when no handler is attached.
        /// </summary>
        private void OnProductSearchChannelOperationCompleted(object arg) {
            if ((this.productSearchChannelCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.productSearchChannelCompleted(this, new ProductSearchChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends ten filter values, mostly ids plus vendor transaction, phone number and dealer
        /// code strings, and returns the matching rows as a DataSet. No element name override is
        /// given, so the request and response elements take the method name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkIntegTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetNetworkIntegTransaction(int NetworkTransactionID, string VendorTransactionID, int NetworkID, int TransactionType, int CustomerID, int ConnectionID, int NetworkStatus, string PhoneNumber, int SaleOrderID, string DealerCode) {
            // The ten values go out in parameter order, with the two id-like strings serialized as
            // text.
            object[] results = this.Invoke("GetNetworkIntegTransaction", new object[] {
                        NetworkTransactionID,
                        VendorTransactionID,
                        NetworkID,
                        TransactionType,
                        CustomerID,
                        ConnectionID,
                        NetworkStatus,
                        PhoneNumber,
                        SaleOrderID,
                        DealerCode});
            // The single return value comes back at index 0 as a deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Starts GetNetworkIntegTransaction with a null userState.
        /// </summary>
        public void GetNetworkIntegTransactionAsync(int NetworkTransactionID, string VendorTransactionID, int NetworkID, int TransactionType, int CustomerID, int ConnectionID, int NetworkStatus, string PhoneNumber, int SaleOrderID, string DealerCode) {
            this.GetNetworkIntegTransactionAsync(NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode, null);
        }

        /// <summary>
        /// Non-blocking GetNetworkIntegTransaction. Errors arrive in the completion args instead of
        /// being thrown here.
        /// </summary>
        public void GetNetworkIntegTransactionAsync(int NetworkTransactionID, string VendorTransactionID, int NetworkID, int TransactionType, int CustomerID, int ConnectionID, int NetworkStatus, string PhoneNumber, int SaleOrderID, string DealerCode, object userState) {
            // Lazy one-time setup of the dispatcher for this operation.
            if ((this.GetNetworkIntegTransactionOperationCompleted == null)) {
                this.GetNetworkIntegTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNetworkIntegTransactionOperationCompleted);
            }
            // Same ten values in the same order as the blocking call, paired with the cached
            // dispatcher and the caller's state.
            this.InvokeAsync("GetNetworkIntegTransaction", new object[] {
                        NetworkTransactionID,
                        VendorTransactionID,
                        NetworkID,
                        TransactionType,
                        CustomerID,
                        ConnectionID,
                        NetworkStatus,
                        PhoneNumber,
                        SaleOrderID,
                        DealerCode
                    }, this.GetNetworkIntegTransactionOperationCompleted, userState);
        }

        /// <summary>
        /// Hands the finished GetNetworkIntegTransaction call to its handler when one is attached.
        /// </summary>
        private void OnGetNetworkIntegTransactionOperationCompleted(object arg) {
            if ((this.getNetworkIntegTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getNetworkIntegTransactionCompleted(this, new GetNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Searches connection products with 14 values, including an active flag, a prepay flag, a
        /// connection type id and a duration passed as a string. It returns the results as a
        /// DataSet under the method's own element names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearchByConnectionTypeAndPrepay", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionProductSearchByConnectionTypeAndPrepay(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID, bool bprepay) {
            // The 14 values are serialized positionally, so their order must track the parameter
            // list.
            object[] results = this.Invoke("ConnectionProductSearchByConnectionTypeAndPrepay", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        iShowTariff,
                        iNetworkID,
                        iServiceProviderID,
                        strDealerCode,
                        iisActive,
                        ProductName,
                        ProductCode,
                        Duration,
                        productCategoryId,
                        ConnectionTypeID,
                        bprepay});
            // Casts the single returned value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Starts the connection product search with a null userState.
        /// </summary>
        public void ConnectionProductSearchByConnectionTypeAndPrepayAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID, bool bprepay) {
            this.ConnectionProductSearchByConnectionTypeAndPrepayAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay, null);
        }

        /// <summary>
        /// Non-blocking connection product search; its result is delivered through
        /// OnConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted.
        /// </summary>
        public void ConnectionProductSearchByConnectionTypeAndPrepayAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID, bool bprepay, object userState) {
            // The dispatcher is built once and shared by every later async call of this search on
            // the instance.
            if ((this.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted == null)) {
                this.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted);
            }
            // Argument order matches the blocking overload exactly.
            this.InvokeAsync("ConnectionProductSearchByConnectionTypeAndPrepay", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        iShowTariff,
                        iNetworkID,
                        iServiceProviderID,
                        strDealerCode,
                        iisActive,
                        ProductName,
                        ProductCode,
                        Duration,
                        productCategoryId,
                        ConnectionTypeID,
                        bprepay
                    }, this.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted, userState);
        }

        /// <summary>
        /// Wraps the completion in the operation's own args type and raises the handler if one is
        /// set.
        /// </summary>
        private void OnConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted(object arg) {
            if ((this.connectionProductSearchByConnectionTypeAndPrepayCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.connectionProductSearchByConnectionTypeAndPrepayCompleted(this, new ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Searches connections by dates, reference, phone number, IMEI, status, site, tariff name,
        /// note, disconnection dates, employee and dealer, 17 values in all. It returns the result
        /// decoded from base64 into bytes. The SoapHeader attribute makes the value held in the
        /// member named cCalritroAuthenticationValue go out as a SOAP header on each request, so
        /// that member has to hold the intended credentials before the call.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsWithNetworkTrasactionIDByte", RequestElementName="SearchConnectionsWithNetworkTrasactionIDByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SearchConnectionsWithNetworkTrasactionIDByteResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [return: System.Xml.Serialization.XmlElementAttribute("SearchConnectionsWithNetworkTrasactionIDByteResult", DataType="base64Binary")]
        public byte[] SearchConnectionsWithNetworkIntegTransactionByte(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction) {
            // The name selects this method's metadata, including the header binding, and the 17
            // values must keep the parameter order.
            object[] results = this.Invoke("SearchConnectionsWithNetworkIntegTransactionByte", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        IsNetworkIntegTransaction});
            // Returns the decoded bytes from the only entry in the results array.
            return ((byte[])(results[0]));
        }

        /// <summary>
        /// Starts the byte connection search with a null userState.
        /// </summary>
        public void SearchConnectionsWithNetworkIntegTransactionByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction) {
            this.SearchConnectionsWithNetworkIntegTransactionByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction, null);
        }

        /// <summary>
        /// Non-blocking byte connection search. The header member is read when the request is
        /// built, so it should be set before calling.
        /// </summary>
        public void SearchConnectionsWithNetworkIntegTransactionByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction, object userState) {
            // Creates this operation's callback only on the first async call.
            if ((this.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted == null)) {
                this.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchConnectionsWithNetworkIntegTransactionByteOperationCompleted);
            }
            // The 17 values are sent with the cached dispatcher; their order must match the
            // blocking method.
            this.InvokeAsync("SearchConnectionsWithNetworkIntegTransactionByte", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        IsNetworkIntegTransaction
                    }, this.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards a finished byte connection search to its handler, if one is attached.
        /// </summary>
        private void OnSearchConnectionsWithNetworkIntegTransactionByteOperationCompleted(object arg) {
            if ((this.searchConnectionsWithNetworkIntegTransactionByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.searchConnectionsWithNetworkIntegTransactionByteCompleted(this, new SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same 17-value connection search and authentication header as the byte variant, but under
        /// the SearchConnectionsWithNetworkTrasactionID action, returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsWithNetworkTrasactionID", RequestElementName="SearchConnectionsWithNetworkTrasactionID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SearchConnectionsWithNetworkTrasactionIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [return: System.Xml.Serialization.XmlElementAttribute("SearchConnectionsWithNetworkTrasactionIDResult")]
        public System.Data.DataSet SearchConnectionsWithNetworkIntegTransaction(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction) {
            // This name selects the DataSet variant's attribute; the argument array is identical
            // to the byte variant's.
            object[] results = this.Invoke("SearchConnectionsWithNetworkIntegTransaction", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        IsNetworkIntegTransaction});
            // Casts the returned element to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Starts the DataSet connection search with a null userState.
        /// </summary>
        public void SearchConnectionsWithNetworkIntegTransactionAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction) {
            this.SearchConnectionsWithNetworkIntegTransactionAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction, null);
        }

        /// <summary>
        /// Non-blocking DataSet connection search; it is routed to its own dispatcher and handler,
        /// separate from the byte variant.
        /// </summary>
        public void SearchConnectionsWithNetworkIntegTransactionAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, bool IsNetworkIntegTransaction, object userState) {
            // Builds the dispatcher once per instance.
            if ((this.SearchConnectionsWithNetworkIntegTransactionOperationCompleted == null)) {
                this.SearchConnectionsWithNetworkIntegTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchConnectionsWithNetworkIntegTransactionOperationCompleted);
            }
            // Sends the same 17 values in the same order as the blocking DataSet search.
            this.InvokeAsync("SearchConnectionsWithNetworkIntegTransaction", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        IsNetworkIntegTransaction
                    }, this.SearchConnectionsWithNetworkIntegTransactionOperationCompleted, userState);
        }

        /// <summary>
        /// Raises the DataSet connection search handler when it is set.
        /// </summary>
        private void OnSearchConnectionsWithNetworkIntegTransactionOperationCompleted(object arg) {
            if ((this.searchConnectionsWithNetworkIntegTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.searchConnectionsWithNetworkIntegTransactionCompleted(this, new SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends an array of ints and a dealer code and returns a DataSet. The wire action and
        /// element names are taken from this attribute exactly as written, not from the C# method
        /// name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Get Reference Data", RequestElementName="Get Reference Data", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Get Reference DataResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("Get Reference DataResult")]
        public System.Data.DataSet GetReferenceData(int[] DataType, string strDealerCode) {
            // The int array is passed as a single argument and serialized as one array element
            // holding its items in order.
            object[] results = this.Invoke("GetReferenceData", new object[] {
                        DataType,
                        strDealerCode});
            // Returns the DataSet from index 0 of the results.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Starts GetReferenceData with a null userState.
        /// </summary>
        public void GetReferenceDataAsync(int[] DataType, string strDealerCode) {
            this.GetReferenceDataAsync(DataType, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking GetReferenceData. The array is passed by reference, so the caller should
        /// not change it while the request is being built.
        /// </summary>
        public void GetReferenceDataAsync(int[] DataType, string strDealerCode, object userState) {
            // Lazily creates and caches the GetReferenceData dispatcher.
            if ((this.GetReferenceDataOperationCompleted == null)) {
                this.GetReferenceDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetReferenceDataOperationCompleted);
            }
            // Sends the two values with the cached dispatcher and the caller's state.
            this.InvokeAsync("GetReferenceData", new object[] {
                        DataType,
                        strDealerCode
                    }, this.GetReferenceDataOperationCompleted, userState);
        }

        /// <summary>
        /// Hands the finished GetReferenceData call to its handler, if one is attached.
        /// </summary>
        private void OnGetReferenceDataOperationCompleted(object arg) {
            if ((this.getReferenceDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getReferenceDataCompleted(this, new GetReferenceDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Takes no arguments and returns the single string element of the GetBusinessURLPart
        /// response.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBusinessURLPart", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetBusinessURLPart() {
            // An empty array is passed because the method declares no parameters; Invoke still
            // needs an array to match against.
            object[] results = this.Invoke("GetBusinessURLPart", new object[0]);
            // Casts the returned value to string.
            return ((string)(results[0]));
        }

        /// <summary>
        /// Starts GetBusinessURLPart with a null userState.
        /// </summary>
        public void GetBusinessURLPartAsync() {
            this.GetBusinessURLPartAsync(null);
        }

        /// <summary>
        /// Non-blocking GetBusinessURLPart; the string arrives in the completion args.
        /// </summary>
        public void GetBusinessURLPartAsync(object userState) {
            // Creates the callback on first use and reuses it after that.
            if ((this.GetBusinessURLPartOperationCompleted == null)) {
                this.GetBusinessURLPartOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetBusinessURLPartOperationCompleted);
            }
            // Sends the empty argument array with the cached dispatcher and the caller's state.
            this.InvokeAsync("GetBusinessURLPart", new object[0], this.GetBusinessURLPartOperationCompleted, userState);
        }

        /// <summary>
        /// Raises getBusinessURLPartCompleted with the wrapped results, error, cancel flag and
        /// state.
        /// </summary>
        private void OnGetBusinessURLPartOperationCompleted(object arg) {
            // With no handler attached, the completed call ends here and its string is discarded.
            if ((this.getBusinessURLPartCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getBusinessURLPartCompleted(this, new GetBusinessURLPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
