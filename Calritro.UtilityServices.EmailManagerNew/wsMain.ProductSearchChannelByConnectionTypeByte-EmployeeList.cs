/*
 * Client-side SOAP calls to the wsMain service, covering product searches, product lists, one
 * product lookup and an employee list. Each operation is exposed as a blocking method that puts
 * its arguments into an object array, passes it to Invoke and casts element 0 of the reply. It is
 * also exposed as an event-based pair: a short overload adds a null userState, and the full
 * overload calls InvokeAsync. On completion a private handler wraps the InvokeCompletedEventArgs
 * in an operation-specific args type and raises that operation's completed event. The
 * per-operation callback fields, the completed events and the authentication header member are
 * shared state of the partial wsMain class; one operation returns a byte array, EmployeeList has
 * no Async overload here that takes a userState, and the rest return DataSets.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public void ProductSearchChannelByte2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode) {
            // Passes null as userState. The completed event then carries no caller token, so a
            // handler cannot tell overlapping calls of this operation apart. The 37 arguments are
            // forwarded in the same order as the signature.
            this.ProductSearchChannelByte2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchChannelByte2Async(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, object userState) {
            // The callback delegate is created on first use and stored in a field. Later calls
            // reuse it instead of building a new delegate for every request. If the field is ever
            // reset to null, the next call simply creates it again.
            if ((this.ProductSearchChannelByte2OperationCompleted == null)) {
                // The delegate points at the private handler below. InvokeAsync posts it through
                // the SynchronizationContext that is current when the call starts, so in a UI
                // application the completed event is raised on the thread that started the call.
                this.ProductSearchChannelByte2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelByte2OperationCompleted);
            }
            // Returns at once without waiting for the reply. The operation name must match a
            // method of this class that carries the SOAP attributes, because InvokeAsync reads the
            // request layout from that method. The 37 values are serialized by position against
            // that method's parameters, so here sName is index 0 and DealerCode is index 36.
            this.InvokeAsync("ProductSearchChannelByte2", new object[] {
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
                        DealerCode}, this.ProductSearchChannelByte2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous request ends, whether it succeeded, failed or was cancelled.
        /// If no handler is subscribed, the outcome is dropped without any further work.
        /// </summary>
        private void OnProductSearchChannelByte2OperationCompleted(object arg) {
            // The event is read once here and again by the null-conditional call below. A handler
            // removed in between therefore causes no NullReferenceException; the invocation is
            // simply skipped.
            if ((this.ProductSearchChannelByte2CompletedEvent != null)) {
                // InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                // for any argument that came from InvokeAsync. If some other object were passed
                // in, the cast would throw InvalidCastException.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes on the raw Results array, any Error, the Cancelled flag and the caller's
                // userState unchanged. The operation-specific args type is what callers read the
                // outcome from.
                this.ProductSearchChannelByte2CompletedEvent?.Invoke(this, new ProductSearchChannelByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByConnectionTyp" +
            "eByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchChannelByConnectionTypeByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID) {
            // Invoke blocks the calling thread until the response arrives. A SOAP fault returned
            // by the server surfaces as an exception from this call. The name string must stay
            // equal to this method's name, because the request layout is found under that name.
            // The 38 values are serialized by position, so ConnectionTypeID, appended last, goes
            // out at index 37.
            object[] results = this.Invoke("ProductSearchChannelByConnectionTypeByte", new object[] {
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
            // Element 0 is the response's return value. The base64Binary return attribute makes
            // the XML serializer decode the text into raw bytes, with every 4 base64 characters
            // carrying 3 bytes, so callers receive bytes and not encoded text.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelByConnectionTypeByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID) {
            // Same forwarding as the other short overloads: userState becomes null, and the 38
            // arguments, including ConnectionTypeID, keep their order.
            this.ProductSearchChannelByConnectionTypeByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelByConnectionTypeByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, string DealerCode, int ConnectionTypeID, object userState) {
            // The callback for this operation is created lazily, the same way as the one above.
            // The field is separate from the other operations' fields, so every operation keeps
            // its own callback.
            if ((this.ProductSearchChannelByConnectionTypeByteOperationCompleted == null)) {
                // Binds the handler that turns the raw completion into
                // ProductSearchChannelByConnectionTypeByteCompletedEventArgs.
                this.ProductSearchChannelByConnectionTypeByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelByConnectionTypeByteOperationCompleted);
            }
            // Sends the same 38-element array as the blocking method, in the same order. Any
            // change to one list must be made to the other and to the method signatures too, or
            // the values land in the wrong request elements.
            this.InvokeAsync("ProductSearchChannelByConnectionTypeByte", new object[] {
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
                        ConnectionTypeID}, this.ProductSearchChannelByConnectionTypeByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the byte-array search. The result still sits inside Results as an
        /// object; this handler does no casting of it.
        /// </summary>
        private void OnProductSearchChannelByConnectionTypeByteOperationCompleted(object arg) {
            // With no subscriber, nothing is created and the reply is discarded.
            if ((this.ProductSearchChannelByConnectionTypeByteCompletedEvent != null)) {
                // The cast relies on InvokeAsync always supplying InvokeCompletedEventArgs to this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call reads the event once more before raising it, so a
                // handler removed after the check is handled without an exception.
                this.ProductSearchChannelByConnectionTypeByteCompletedEvent?.Invoke(this, new ProductSearchChannelByConnectionTypeByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductsInFulfillemtSite", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProductsInFulfillemtSite(int FulfillmentSiteID, string DealerCode) {
            // Two values go out in the order FulfillmentSiteID, then DealerCode. The operation
            // string is spelled exactly like the method name and must stay identical to it, or the
            // call fails.
            object[] results = this.Invoke("ListProductsInFulfillemtSite", new object[] {
                        FulfillmentSiteID,
                        DealerCode});
            // The response element is deserialized into a DataSet. If the server returns no value,
            // element 0 is null and so is the result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProductsInFulfillemtSiteAsync(int FulfillmentSiteID, string DealerCode) {
            // Delegates with a null userState, so the completed event's UserState will be null.
            this.ListProductsInFulfillemtSiteAsync(FulfillmentSiteID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ListProductsInFulfillemtSiteAsync(int FulfillmentSiteID, string DealerCode, object userState) {
            // The callback is created once per client instance and reused for every later
            // ListProductsInFulfillemtSite request.
            if ((this.ListProductsInFulfillemtSiteOperationCompleted == null)) {
                // Binds the handler that raises ListProductsInFulfillemtSiteCompletedEvent.
                this.ListProductsInFulfillemtSiteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductsInFulfillemtSiteOperationCompleted);
            }
            // The argument order matches the blocking method, so both paths send identical request
            // bodies for the same inputs.
            this.InvokeAsync("ListProductsInFulfillemtSite", new object[] {
                        FulfillmentSiteID,
                        DealerCode}, this.ListProductsInFulfillemtSiteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called once the request has finished. Success, error and cancellation all arrive here
        /// and are told apart only by the fields of the args.
        /// </summary>
        private void OnListProductsInFulfillemtSiteOperationCompleted(object arg) {
            // Skips all work when no one listens.
            if ((this.ListProductsInFulfillemtSiteCompletedEvent != null)) {
                // InvokeAsync passes its completion data as an object, so it is cast back before
                // use.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the raw results; callers read the DataSet through the args
                // type.
                this.ListProductsInFulfillemtSiteCompletedEvent?.Invoke(this, new ListProductsInFulfillemtSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSearchAlt", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierSearchAlt(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode, string SupplierProductCode, string SiteID) {
            // Nine values, with SiteID sent as a string at index 8, while ProductID, SupplierID,
            // DepartmentID and ProductCategoryID are ints at indexes 0 to 3. Active is a bool at
            // index 4.
            object[] results = this.Invoke("ProductSupplierSearchAlt", new object[] {
                        ProductID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        ProductName,
                        strDealerCode,
                        SupplierProductCode,
                        SiteID});
            // Element 0 holds the DataSet deserialized from the response; it is null when the
            // reply carries none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSupplierSearchAltAsync(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode, string SupplierProductCode, string SiteID) {
            // Forwards the nine arguments with null userState.
            this.ProductSupplierSearchAltAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID, null);
        }
        
        /// <remarks/>
        public void ProductSupplierSearchAltAsync(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode, string SupplierProductCode, string SiteID, object userState) {
            // The callback is created lazily and kept in its own field for
            // ProductSupplierSearchAlt.
            if ((this.ProductSupplierSearchAltOperationCompleted == null)) {
                // Binds the completion handler for this operation.
                this.ProductSupplierSearchAltOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierSearchAltOperationCompleted);
            }
            // The nine-value array must match the blocking method's order and its types, including
            // the string SiteID.
            this.InvokeAsync("ProductSupplierSearchAlt", new object[] {
                        ProductID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        ProductName,
                        strDealerCode,
                        SupplierProductCode,
                        SiteID}, this.ProductSupplierSearchAltOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the raw completion into ProductSupplierSearchAltCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnProductSupplierSearchAltOperationCompleted(object arg) {
            // No subscriber means no args object is created.
            if ((this.ProductSupplierSearchAltCompletedEvent != null)) {
                // The cast is valid because InvokeAsync supplies this type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are forwarded so callers can tell failures and
                // cancellations from real results.
                this.ProductSupplierSearchAltCompletedEvent?.Invoke(this, new ProductSupplierSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionProductSearch(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId) {
            // Twelve values. The mixed types are serialized by position: iShowTariff is an int at
            // index 3, iisActive a bool at index 7, Duration a string at index 10 and
            // productCategoryId an int at index 11.
            object[] results = this.Invoke("ConnectionProductSearch", new object[] {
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
                        productCategoryId});
            // Returns the DataSet taken from the response's single return element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionProductSearchAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId) {
            // Adds a null userState and forwards the twelve arguments.
            this.ConnectionProductSearchAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, null);
        }
        
        /// <remarks/>
        public void ConnectionProductSearchAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, object userState) {
            // The callback is created lazily and stored for reuse on later ConnectionProductSearch
            // calls.
            if ((this.ConnectionProductSearchOperationCompleted == null)) {
                // Binds the handler that raises ConnectionProductSearchCompletedEvent.
                this.ConnectionProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionProductSearchOperationCompleted);
            }
            // Identical twelve-value order to the blocking call; reordering one list without the
            // other changes which request element carries which value.
            this.InvokeAsync("ConnectionProductSearch", new object[] {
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
                        productCategoryId}, this.ConnectionProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionProductSearch requests started with InvokeAsync.
        /// </summary>
        private void OnConnectionProductSearchOperationCompleted(object arg) {
            // Returns at once when nothing is subscribed.
            if ((this.ConnectionProductSearchCompletedEvent != null)) {
                // Recovers the typed completion data from the object argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps Results, Error, Cancelled and UserState in the operation's args type.
                this.ConnectionProductSearchCompletedEvent?.Invoke(this, new ConnectionProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearchByConnection" +
            "Type", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionProductSearchByConnectionType(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID) {
            // Same twelve values as ConnectionProductSearch, plus ConnectionTypeID appended at
            // index 12. The two searches go to different operations and cannot share one array
            // layout.
            object[] results = this.Invoke("ConnectionProductSearchByConnectionType", new object[] {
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
                        ConnectionTypeID});
            // Element 0 carries the DataSet from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionProductSearchByConnectionTypeAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID) {
            // Forwards thirteen arguments with a null userState.
            this.ConnectionProductSearchByConnectionTypeAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, null);
        }
        
        /// <remarks/>
        public void ConnectionProductSearchByConnectionTypeAsync(int iCountryID, int iSiteID, int iProductID, int iShowTariff, int iNetworkID, int iServiceProviderID, string strDealerCode, bool iisActive, string ProductName, string ProductCode, string Duration, int productCategoryId, int ConnectionTypeID, object userState) {
            // The callback field is separate from the plain ConnectionProductSearch field, so
            // completions of the two searches raise different events.
            if ((this.ConnectionProductSearchByConnectionTypeOperationCompleted == null)) {
                // Binds the handler for the by-connection-type search.
                this.ConnectionProductSearchByConnectionTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionProductSearchByConnectionTypeOperationCompleted);
            }
            // Thirteen values, ending with ConnectionTypeID, in the order of the blocking method.
            this.InvokeAsync("ConnectionProductSearchByConnectionType", new object[] {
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
                        ConnectionTypeID}, this.ConnectionProductSearchByConnectionTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ConnectionProductSearchByConnectionTypeCompletedEvent once the request has
        /// finished.
        /// </summary>
        private void OnConnectionProductSearchByConnectionTypeOperationCompleted(object arg) {
            // Does nothing when there are no handlers.
            if ((this.ConnectionProductSearchByConnectionTypeCompletedEvent != null)) {
                // The argument arrives as an object from InvokeAsync and is cast back here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four completion fields are passed through unchanged.
                this.ConnectionProductSearchByConnectionTypeCompletedEvent?.Invoke(this, new ConnectionProductSearchByConnectionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchSale(string sProductCode, string sBarcode, int iCountryID, int iSiteID, string strDealerCode) {
            // Five values: the two strings sProductCode and sBarcode come first, then iCountryID,
            // iSiteID and strDealerCode.
            object[] results = this.Invoke("ProductSearchSale", new object[] {
                        sProductCode,
                        sBarcode,
                        iCountryID,
                        iSiteID,
                        strDealerCode});
            // Returns the DataSet from the reply, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchSaleAsync(string sProductCode, string sBarcode, int iCountryID, int iSiteID, string strDealerCode) {
            // Forwards with null userState.
            this.ProductSearchSaleAsync(sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchSaleAsync(string sProductCode, string sBarcode, int iCountryID, int iSiteID, string strDealerCode, object userState) {
            // The callback is created lazily and reused for later ProductSearchSale calls.
            if ((this.ProductSearchSaleOperationCompleted == null)) {
                // Binds the completion handler for this operation.
                this.ProductSearchSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchSaleOperationCompleted);
            }
            // Five values in the same order as the blocking call.
            this.InvokeAsync("ProductSearchSale", new object[] {
                        sProductCode,
                        sBarcode,
                        iCountryID,
                        iSiteID,
                        strDealerCode}, this.ProductSearchSaleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler that raises ProductSearchSaleCompletedEvent.
        /// </summary>
        private void OnProductSearchSaleOperationCompleted(object arg) {
            // Skipped when there are no subscribers.
            if ((this.ProductSearchSaleCompletedEvent != null)) {
                // Casts the object argument back to the completion data supplied by InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Callers inspect Error and Cancelled on the args before relying on the result.
                this.ProductSearchSaleCompletedEvent?.Invoke(this, new ProductSearchSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchByBarcode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchByBarcode(string sBarcode, int iCountryID, int iSiteID, string strDealerCode) {
            // Four values; sBarcode is first, and the remaining three match the tail of
            // ProductSearchSale's argument list.
            object[] results = this.Invoke("ProductSearchByBarcode", new object[] {
                        sBarcode,
                        iCountryID,
                        iSiteID,
                        strDealerCode});
            // Element 0 is the DataSet returned by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchByBarcodeAsync(string sBarcode, int iCountryID, int iSiteID, string strDealerCode) {
            // Forwards the four arguments with a null userState.
            this.ProductSearchByBarcodeAsync(sBarcode, iCountryID, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchByBarcodeAsync(string sBarcode, int iCountryID, int iSiteID, string strDealerCode, object userState) {
            // The callback for ProductSearchByBarcode is created on first use.
            if ((this.ProductSearchByBarcodeOperationCompleted == null)) {
                // Binds the handler that raises ProductSearchByBarcodeCompletedEvent.
                this.ProductSearchByBarcodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchByBarcodeOperationCompleted);
            }
            // The same four values, in the same order as the blocking method.
            this.InvokeAsync("ProductSearchByBarcode", new object[] {
                        sBarcode,
                        iCountryID,
                        iSiteID,
                        strDealerCode}, this.ProductSearchByBarcodeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a barcode search started asynchronously has finished.
        /// </summary>
        private void OnProductSearchByBarcodeOperationCompleted(object arg) {
            // Without subscribers the result is dropped.
            if ((this.ProductSearchByBarcodeCompletedEvent != null)) {
                // The cast relies on InvokeAsync's completion argument type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the raw completion fields.
                this.ProductSearchByBarcodeCompletedEvent?.Invoke(this, new ProductSearchByBarcodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListAddOn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductListAddOn(int iProductID, int iSiteID, string strDealerCode) {
            // Three values: iProductID, iSiteID and strDealerCode, in that order.
            object[] results = this.Invoke("ProductListAddOn", new object[] {
                        iProductID,
                        iSiteID,
                        strDealerCode});
            // Returns the DataSet from the response's return element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductListAddOnAsync(int iProductID, int iSiteID, string strDealerCode) {
            // Forwards with a null userState.
            this.ProductListAddOnAsync(iProductID, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductListAddOnAsync(int iProductID, int iSiteID, string strDealerCode, object userState) {
            // The callback is created lazily and stored for ProductListAddOn.
            if ((this.ProductListAddOnOperationCompleted == null)) {
                // Binds the completion handler for this operation.
                this.ProductListAddOnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListAddOnOperationCompleted);
            }
            // Three values, matching the blocking call's order.
            this.InvokeAsync("ProductListAddOn", new object[] {
                        iProductID,
                        iSiteID,
                        strDealerCode}, this.ProductListAddOnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler that raises ProductListAddOnCompletedEvent.
        /// </summary>
        private void OnProductListAddOnOperationCompleted(object arg) {
            // Returns at once when nothing is subscribed.
            if ((this.ProductListAddOnCompletedEvent != null)) {
                // Recovers the InvokeCompletedEventArgs passed in as an object.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState to the args type.
                this.ProductListAddOnCompletedEvent?.Invoke(this, new ProductListAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductList(int iProductID, string strDealerCode) {
            // Two values, iProductID and strDealerCode; ProductSiteContainerList below sends the
            // same pair to a different operation.
            object[] results = this.Invoke("ProductList", new object[] {
                        iProductID,
                        strDealerCode});
            // Element 0 is the DataSet built from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductListAsync(int iProductID, string strDealerCode) {
            // Forwards with a null userState.
            this.ProductListAsync(iProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductListAsync(int iProductID, string strDealerCode, object userState) {
            // The callback for ProductList is created once and reused.
            if ((this.ProductListOperationCompleted == null)) {
                // Binds the handler that raises ProductListCompleted.
                this.ProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListOperationCompleted);
            }
            // Same two-value order as the blocking call.
            this.InvokeAsync("ProductList", new object[] {
                        iProductID,
                        strDealerCode}, this.ProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ProductList; unlike the handlers above, it raises
        /// ProductListCompleted directly rather than through a null-conditional call.
        /// </summary>
        private void OnProductListOperationCompleted(object arg) {
            // The event is checked here and read again when raised on the next line.
            if ((this.ProductListCompleted != null)) {
                // The completion data arrives as an object and is cast back here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ProductListCompleted with all four completion fields.
                this.ProductListCompleted(this, new ProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteContainerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSiteContainerList(int iProductID, string strDealerCode) {
            // Sends iProductID and strDealerCode in that order.
            object[] results = this.Invoke("ProductSiteContainerList", new object[] {
                        iProductID,
                        strDealerCode});
            // Returns the DataSet from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSiteContainerListAsync(int iProductID, string strDealerCode) {
            // Forwards with a null userState.
            this.ProductSiteContainerListAsync(iProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSiteContainerListAsync(int iProductID, string strDealerCode, object userState) {
            // The callback is created lazily for ProductSiteContainerList.
            if ((this.ProductSiteContainerListOperationCompleted == null)) {
                // Binds the handler that raises ProductSiteContainerListCompleted.
                this.ProductSiteContainerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSiteContainerListOperationCompleted);
            }
            // Two values, in the same order as the blocking call.
            this.InvokeAsync("ProductSiteContainerList", new object[] {
                        iProductID,
                        strDealerCode}, this.ProductSiteContainerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once an asynchronous ProductSiteContainerList request has finished.
        /// </summary>
        private void OnProductSiteContainerListOperationCompleted(object arg) {
            // The event is checked, then raised directly on the following line.
            if ((this.ProductSiteContainerListCompleted != null)) {
                // The cast depends on InvokeAsync supplying InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Callers receive the result, error, cancellation flag and userState through
                // ProductSiteContainerListCompletedEventArgs.
                this.ProductSiteContainerListCompleted(this, new ProductSiteContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetProduct(int ProductID, int DealerID, string DealerCode) {
            // Three values: ProductID and DealerID as ints, then DealerCode as a string.
            object[] results = this.Invoke("GetProduct", new object[] {
                        ProductID,
                        DealerID,
                        DealerCode});
            // Element 0 holds the DataSet describing the product, or null if the reply carries
            // none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetProductAsync(int ProductID, int DealerID, string DealerCode) {
            // Forwards with a null userState.
            this.GetProductAsync(ProductID, DealerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void GetProductAsync(int ProductID, int DealerID, string DealerCode, object userState) {
            // The callback is created on first use and kept for later GetProduct calls.
            if ((this.GetProductOperationCompleted == null)) {
                // Binds the handler that raises GetProductCompleted.
                this.GetProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetProductOperationCompleted);
            }
            // Same three-value order as the blocking method.
            this.InvokeAsync("GetProduct", new object[] {
                        ProductID,
                        DealerID,
                        DealerCode}, this.GetProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for GetProduct requests started asynchronously.
        /// </summary>
        private void OnGetProductOperationCompleted(object arg) {
            // Checks for subscribers before building the args.
            if ((this.GetProductCompleted != null)) {
                // Casts the object argument back to its completion type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises GetProductCompleted with all four completion fields.
                this.GetProductCompleted(this, new GetProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet EmployeeList(string strDealerCode) {
            // The SoapHeader attribute on this method makes the proxy read the
            // cCalritroAuthenticationValue member when each call is made. Assign it before
            // calling, or the request goes out without that header value.
            object[] results = this.Invoke("EmployeeList", new object[] {
                        strDealerCode});
            // Returns the employee DataSet from element 0; the header value travels with the
            // request, not in this array, which holds only strDealerCode.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void EmployeeListAsync(string strDealerCode) {
            // Forwards to the overload that takes a userState, passing null, so completion events
            // cannot tell overlapping calls of this operation apart.
            this.EmployeeListAsync(strDealerCode, null);
        }
    }
}
#pragma warning restore 1591
