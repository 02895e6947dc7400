/*
 * Adds seven web-service operations to the wsMain SOAP client, each with a synchronous method and
 * two asynchronous overloads, plus a synchronous-only kit fund balance check. A synchronous method
 * passes its arguments to SoapHttpClientProtocol.Invoke by operation name and casts the first
 * result. An asynchronous overload creates, on first use, one SendOrPostCallback per operation and
 * starts InvokeAsync with it. When the call finishes, that callback runs a private
 * On...OperationCompleted method, which repackages the InvokeCompletedEventArgs into a typed args
 * object and calls the matching private handler field if one is set. Byte-array values travel as
 * base64 text, and SaleDespatchSaveByte also returns three ref values.
 */
#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached completion callbacks, one per asynchronous operation. Each is created on its
        /// operation's first ...Async call and reused on later calls, so repeated calls do not
        /// allocate a new delegate.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairItemCheckOutSearchForManagerOperationCompleted;
        
        private System.Threading.SendOrPostCallback TrackableItemListForDespatchWithRangeOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductSearchChannelWithPriceBookOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductSearchChannelWithPriceBookByteOperationCompleted;
        
        private System.Threading.SendOrPostCallback ListDealerReturnItemWithTrackableRangeByteOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaveDealerReturnByteWithTransactionOperationCompleted;
        
        /// <summary>
        /// Like the other cached callbacks, this one is bound to this client instance, so it always
        /// dispatches to this instance's own handler field.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleDespatchSaveByteOperationCompleted;

		/// <summary>
		/// Per-operation completion handlers read by the On...OperationCompleted methods. While a
		/// field is null, the result of that operation's asynchronous call is not passed to any
		/// code.
		/// </summary>
		private RepairItemCheckOutSearchForManagerCompletedEventHandler repairItemCheckOutSearchForManagerCompletedHandler;

		private TrackableItemListForDespatchWithRangeCompletedEventHandler trackableItemListForDespatchWithRangeCompletedHandler;

		private ProductSearchChannelWithPriceBookCompletedEventHandler productSearchChannelWithPriceBookCompletedHandler;

		private ProductSearchChannelWithPriceBookByteCompletedEventHandler productSearchChannelWithPriceBookByteCompletedHandler;

		private ListDealerReturnItemWithTrackableRangeByteCompletedEventHandler listDealerReturnItemWithTrackableRangeByteCompletedHandler;

		private SaveDealerReturnByteWithTransactionCompletedEventHandler saveDealerReturnByteWithTransactionCompletedHandler;

		/// <summary>
		/// These fields are plain delegates with no event accessors in this file, so assigning one
		/// replaces any handler already stored.
		/// </summary>
		private SaleDespatchSaveByteCompletedEventHandler saleDespatchSaveByteCompletedHandler;

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemCheckOutSearchForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		public System.Data.DataSet RepairItemCheckOutSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode) {
            // Invoke serializes this array into a wrapped, literal SOAP request named after the
            // operation, so the array order must match the service's parameter order: nine values,
            // employeeID first and strDealerCode last. The call blocks until the response arrives,
            // and a SOAP fault from the server is thrown from here as an exception.
            object[] results = this.Invoke("RepairItemCheckOutSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        TrackableNo,
                        strDealerCode});
            // results[0] is the deserialized return element. The cast passes a null result through
            // as null, so callers should check before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairItemCheckOutSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode) {
            // This overload passes null as userState, so completions of calls started this way
            // cannot be told apart by their UserState.
            this.RepairItemCheckOutSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RepairItemCheckOutSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode, object userState) {
            // The null check creates the callback once and keeps the same delegate for the life of
            // the client.
            if ((this.RepairItemCheckOutSearchForManagerOperationCompleted == null)) {
                this.RepairItemCheckOutSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairItemCheckOutSearchForManagerOperationCompleted);
            }
            // InvokeAsync returns at once with the same nine values in the same order. When the
            // exchange ends, the cached callback receives an InvokeCompletedEventArgs carrying the
            // results, any error, the cancellation flag and this userState. userState is also the
            // token CancelAsync takes to cancel this particular call.
            this.InvokeAsync("RepairItemCheckOutSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        TrackableNo,
                        strDealerCode}, this.RepairItemCheckOutSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when InvokeAsync completes. It turns the untyped completion argument into the typed
        /// args this operation's handler expects.
        /// </summary>
        private void OnRepairItemCheckOutSearchForManagerOperationCompleted(object arg) {
            // With no handler set, nothing happens, and the results or any Error are discarded
            // without notice.
            if ((this.repairItemCheckOutSearchForManagerCompletedHandler != null)) {
                // The cast succeeds because InvokeAsync always hands its callback an
                // InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied unchanged into the typed
                // args, and the handler receives this client as sender.
                this.repairItemCheckOutSearchForManagerCompletedHandler(this, new RepairItemCheckOutSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForDespatchWithRange", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		public System.Data.DataSet TrackableItemListForDespatchWithRange(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Eleven values sent by position. Many neighbours share a type, such as the five
            // leading ints or the strings StartSerial and EndSerial, so swapping two of them still
            // compiles and sends a valid request. The order can only be checked by eye against the
            // service.
            object[] results = this.Invoke("TrackableItemListForDespatchWithRange", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode});
            // A response with no DataSet comes back as null from this cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListForDespatchWithRangeAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Forwards the eleven arguments unchanged and adds a null userState.
            this.TrackableItemListForDespatchWithRangeAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListForDespatchWithRangeAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode, object userState) {
            // Created on the first asynchronous call only; later calls reuse the stored callback.
            if ((this.TrackableItemListForDespatchWithRangeOperationCompleted == null)) {
                this.TrackableItemListForDespatchWithRangeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForDespatchWithRangeOperationCompleted);
            }
            // The argument order here must stay identical to the synchronous call, since both go
            // to the same TrackableItemListForDespatchWithRange operation.
            this.InvokeAsync("TrackableItemListForDespatchWithRange", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode}, this.TrackableItemListForDespatchWithRangeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Bridges the generic completion to the typed TrackableItemListForDespatchWithRange
        /// handler.
        /// </summary>
        private void OnTrackableItemListForDespatchWithRangeOperationCompleted(object arg) {
            // A completion that arrives before a handler is stored is lost. Setting the handler
            // later does not replay it.
            if ((this.trackableItemListForDespatchWithRangeCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // When the call failed or was cancelled, Error or Cancelled carry that state into
                // the typed args, and the handler is still called.
                this.trackableItemListForDespatchWithRangeCompletedHandler(this, new TrackableItemListForDespatchWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBook", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		public System.Data.DataSet ProductSearchChannelWithPriceBook(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Thirty-eight values sent by position, sName first and DealerCode last. Runs of
            // same-typed neighbours (the int IDs, the two DateTime bounds, the two bools) make a
            // misplaced entry invisible to the compiler. bActive is sent as an int, not a bool.
            // Value-type arguments such as the DateTimes are always written into the request, even
            // when left at their defaults.
            object[] results = this.Invoke("ProductSearchChannelWithPriceBook", new object[] {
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
                        DealerID,
                        DealerCode});
            // The typed result is the first and only element of results, because this operation
            // has no ref parameters.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Forwards all 38 arguments unchanged and adds a null userState.
            this.ProductSearchChannelWithPriceBookAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode, object userState) {
            // One callback serves every concurrent call to this operation. Individual calls are
            // told apart only by the userState each one passes.
            if ((this.ProductSearchChannelWithPriceBookOperationCompleted == null)) {
                this.ProductSearchChannelWithPriceBookOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelWithPriceBookOperationCompleted);
            }
            // Same 38 values in the same order as the synchronous
            // ProductSearchChannelWithPriceBook. Changing one list without the other sends
            // mismatched requests to the same operation.
            this.InvokeAsync("ProductSearchChannelWithPriceBook", new object[] {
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
                        DealerID,
                        DealerCode}, this.ProductSearchChannelWithPriceBookOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called once per completed ProductSearchChannelWithPriceBook asynchronous call, including
        /// failed and cancelled ones.
        /// </summary>
        private void OnProductSearchChannelWithPriceBookOperationCompleted(object arg) {
            // Checks for a stored handler before building the args, so no args object is allocated
            // when nobody listens.
            if ((this.productSearchChannelWithPriceBookCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the raw Results array. The DataSet is the first element of
                // that array.
                this.productSearchChannelWithPriceBookCompletedHandler(this, new ProductSearchChannelWithPriceBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBookByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		[return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
		public byte[] ProductSearchChannelWithPriceBookByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Sends the same 38 arguments in the same order as ProductSearchChannelWithPriceBook,
            // but to the ProductSearchChannelWithPriceBookByte operation, whose response element
            // is declared base64Binary.
            object[] results = this.Invoke("ProductSearchChannelWithPriceBookByte", new object[] {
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
                        DealerID,
                        DealerCode});
            // The XML serializer has already decoded the base64 text, so results[0] is the raw
            // byte array. How to read those bytes is decided by the service, not by this client.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Same forwarding as the other short overloads: all 38 arguments unchanged and a null
            // userState.
            this.ProductSearchChannelWithPriceBookByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode, object userState) {
            // This callback is separate from the one for ProductSearchChannelWithPriceBook, so the
            // two searches report through different handler fields.
            if ((this.ProductSearchChannelWithPriceBookByteOperationCompleted == null)) {
                this.ProductSearchChannelWithPriceBookByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelWithPriceBookByteOperationCompleted);
            }
            // The parameter list is identical to the DataSet variant's, so the operation name is
            // the only thing that selects the byte response.
            this.InvokeAsync("ProductSearchChannelWithPriceBookByte", new object[] {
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
                        DealerID,
                        DealerCode}, this.ProductSearchChannelWithPriceBookByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the completion of ProductSearchChannelWithPriceBookByte to its typed handler.
        /// </summary>
        private void OnProductSearchChannelWithPriceBookByteOperationCompleted(object arg) {
            if ((this.productSearchChannelWithPriceBookByteCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The byte payload reaches the handler inside the Results array. It is not read or
                // checked here.
                this.productSearchChannelWithPriceBookByteCompletedHandler(this, new ProductSearchChannelWithPriceBookByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItemWithTrackableRangeByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		[return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
		public byte[] ListDealerReturnItemWithTrackableRangeByte(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Seven values sent by position: DealerID, the two serial strings, RangeQty,
            // TrackableFormatID, TrackableIDList and strDealerCode.
            object[] results = this.Invoke("ListDealerReturnItemWithTrackableRangeByte", new object[] {
                        DealerID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode});
            // The base64 response has already been decoded into a byte array by the serializer.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ListDealerReturnItemWithTrackableRangeByteAsync(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Adds a null userState to the seven forwarded arguments.
            this.ListDealerReturnItemWithTrackableRangeByteAsync(DealerID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListDealerReturnItemWithTrackableRangeByteAsync(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode, object userState) {
            // Lazily creates this operation's completion callback; later calls reuse it.
            if ((this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted == null)) {
                this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnItemWithTrackableRangeByteOperationCompleted);
            }
            // Same seven values in the same order as the synchronous
            // ListDealerReturnItemWithTrackableRangeByte.
            this.InvokeAsync("ListDealerReturnItemWithTrackableRangeByte", new object[] {
                        DealerID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode}, this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for ListDealerReturnItemWithTrackableRangeByte.
        /// </summary>
        private void OnListDealerReturnItemWithTrackableRangeByteOperationCompleted(object arg) {
            // Without a stored handler the returned bytes are discarded.
            if ((this.listDealerReturnItemWithTrackableRangeByteCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes this client as sender, so one handler attached to several clients can
                // tell which one finished.
                this.listDealerReturnItemWithTrackableRangeByteCompletedHandler(this, new ListDealerReturnItemWithTrackableRangeByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnByteWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		[return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
		public byte[] SaveDealerReturnByteWithTransaction([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] byt, string strDealerCode) {
            // Two values: the byte array byt, sent as base64 text because of its base64Binary
            // attribute, and strDealerCode.
            object[] results = this.Invoke("SaveDealerReturnByteWithTransaction", new object[] {
                        byt,
                        strDealerCode});
            // The reply is also base64Binary and is decoded into a byte array before this cast.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaveDealerReturnByteWithTransactionAsync(byte[] byt, string strDealerCode) {
            // Adds a null userState to the two forwarded arguments.
            this.SaveDealerReturnByteWithTransactionAsync(byt, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveDealerReturnByteWithTransactionAsync(byte[] byt, string strDealerCode, object userState) {
            // Created on first use and cached, like the other operations' callbacks.
            if ((this.SaveDealerReturnByteWithTransactionOperationCompleted == null)) {
                this.SaveDealerReturnByteWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealerReturnByteWithTransactionOperationCompleted);
            }
            // The array object is handed to InvokeAsync, which serializes it when it builds the
            // request.
            this.InvokeAsync("SaveDealerReturnByteWithTransaction", new object[] {
                        byt,
                        strDealerCode}, this.SaveDealerReturnByteWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for SaveDealerReturnByteWithTransaction.
        /// </summary>
        private void OnSaveDealerReturnByteWithTransactionOperationCompleted(object arg) {
            // A completion with no handler stored is dropped, including any Error it carries.
            if ((this.saveDealerReturnByteWithTransactionCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw Results array, whose first element is the
                // returned byte array.
                this.saveDealerReturnByteWithTransactionCompletedHandler(this, new SaveDealerReturnByteWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

		/// <remarks/>
		[System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
		public System.Data.DataSet SaleDespatchSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsChangesByt, ref int DespatchID, ref bool IsSucssesfull, int TypeOfDespatch, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsConnectByt, ref string sError, int SiteID, int EmployeeID, string strDealerCode) {
            // DespatchID, IsSucssesfull and sError are ref parameters, so their current values are
            // sent in the request and the service's replacements come back after the return value.
            // Nine values go out in total, in parameter order.
            object[] results = this.Invoke("SaleDespatchSaveByte", new object[] {
                        dsChangesByt,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnectByt,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // Out values follow the return value in results, in parameter order: results[1] is
            // DespatchID, results[2] is IsSucssesfull, results[3] is sError. They are assigned
            // only after Invoke returns, so if Invoke throws, the caller's variables keep the
            // values they had before the call.
            DespatchID = ((int)(results[1]));
            IsSucssesfull = ((bool)(results[2]));
            sError = ((string)(results[3]));
            // The DataSet return value is always the first element of results, ahead of the three
            // ref values.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleDespatchSaveByteAsync(byte[] dsChangesByt, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, byte[] dsConnectByt, string sError, int SiteID, int EmployeeID, string strDealerCode) {
            // The asynchronous form takes DespatchID, IsSucssesfull and sError by value. They are
            // sent, but the updated values are not written back to the caller's variables; they
            // arrive only in the Results array of the completion.
            this.SaleDespatchSaveByteAsync(dsChangesByt, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnectByt, sError, SiteID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleDespatchSaveByteAsync(byte[] dsChangesByt, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, byte[] dsConnectByt, string sError, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            // Lazily creates the SaleDespatchSaveByte callback once per client.
            if ((this.SaleDespatchSaveByteOperationCompleted == null)) {
                this.SaleDespatchSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchSaveByteOperationCompleted);
            }
            // Sends the same nine values in the same order as the synchronous call, including the
            // three that are ref parameters there.
            this.InvokeAsync("SaleDespatchSaveByte", new object[] {
                        dsChangesByt,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnectByt,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.SaleDespatchSaveByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for SaleDespatchSaveByte. The handler reads the returned DataSet and
        /// the three updated values from the typed args.
        /// </summary>
        private void OnSaleDespatchSaveByteOperationCompleted(object arg) {
            if ((this.saleDespatchSaveByteCompletedHandler != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is passed in full, so the values at indexes 1 to 3 remain available to
                // the typed args alongside the DataSet at index 0.
                this.saleDespatchSaveByteCompletedHandler(this, new SaleDespatchSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCustomerActualKitFundBalance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CheckCustomerActualKitFundBalance(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode) {
            // Five values by position; the two decimal amounts come after the two int IDs. This
            // operation has no asynchronous overload or completion callback here, so the call
            // always blocks its thread until the service answers or faults.
            object[] results = this.Invoke("CheckCustomerActualKitFundBalance", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        KitFundAmount,
                        KitFundDiscount,
                        strDealerCode});
            // Returns the first result cast to DataSet; a null result comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}

#pragma warning restore 1591
