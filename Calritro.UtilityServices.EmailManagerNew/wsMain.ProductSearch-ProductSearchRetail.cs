/*
 * Exposes product search, repair-order gross profit analysis, product synchronising and export
 * column queries of the wsMain SOAP service, each returning a DataSet. Each operation has a
 * blocking method that calls Invoke and casts the first result, plus two Async overloads that
 * start InvokeAsync with a lazily created SendOrPostCallback field. When a call finishes, the base
 * class passes an InvokeCompletedEventArgs to the matching On...OperationCompleted method, which
 * copies results, error, cancellation flag and user state into operation-specific args and raises
 * the completion event if anyone has subscribed. Argument arrays are positional, so their order
 * must follow the wrapped SOAP request.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Holds the completion callback for ProductSearchAsync. It stays null until the first
        /// async call builds it; after that the same delegate, bound to
        /// OnProductSearchOperationCompleted, is reused for the life of the client.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchOperationCompleted;

        /// <summary>
        /// Cached callback for ProductSearchForProductSetupAsync, created on first use and pointing
        /// at OnProductSearchForProductSetupOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchForProductSetupOperationCompleted;

        /// <summary>
        /// Cached callback for ProductSearchForRepairProductsAsync; it stays null until that method
        /// first runs.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchForRepairProductsOperationCompleted;

        /// <summary>
        /// Cached callback for GPAnalysisByRepairOrderAsync, built lazily like the other fields in
        /// this part.
        /// </summary>
        private System.Threading.SendOrPostCallback GPAnalysisByRepairOrderOperationCompleted;

        /// <summary>
        /// Cached callback for the async calls that go out under the plain
        /// ProductSynchronisingSearch method name, which is the eleven-argument overload.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSynchronisingSearchOperationCompleted;

        /// <summary>
        /// Cached callback for ProductSearchForProductSetup1Async, the tangible-only overload. It
        /// is kept apart from the ten-argument setup search field so each kind of completion
        /// reaches its own event.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchForProductSetup1OperationCompleted;

        /// <summary>
        /// Cached callback for ProductSearchForSaleOrderPOAsync, created on its first call.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchForSaleOrderPOOperationCompleted;

        /// <summary>
        /// Cached callback for ExportFileColumnListAsync, created on its first call.
        /// </summary>
        private System.Threading.SendOrPostCallback ExportFileColumnListOperationCompleted;

        /// <summary>
        /// Cached callback for ProductSynchronisingSearch1Async. It is separate from the field used
        /// by ProductSynchronisingSearchAsync because the two overloads report through different
        /// handlers.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSynchronisingSearch1OperationCompleted;

        /// <summary>
        /// Cached callback for ProductSynchronisingSearchForServiceAsync, created on its first
        /// call.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSynchronisingSearchForServiceOperationCompleted;

        /// <summary>
        /// Cached callback for ProductSearchRetailAsync, created on its first call.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchRetailOperationCompleted;

        /// <remarks/>
        public event ProductNameValidationCompletedEventHandler ProductNameValidationCompleted;

        /// <remarks/>
        public event ProductSearchCompletedEventHandler ProductSearchCompleted;

        /// <remarks/>
        public event ProductSearchForProductSetupCompletedEventHandler ProductSearchForProductSetupCompleted;

        /// <remarks/>
        public event ProductSearchForRepairProductsCompletedEventHandler ProductSearchForRepairProductsCompleted;

        /// <remarks/>
        public event GPAnalysisByRepairOrderCompletedEventHandler GPAnalysisByRepairOrderCompleted;

        /// <remarks/>
        public event ProductSynchronisingSearchCompletedEventHandler ProductSynchronisingSearchCompleted;

        /// <remarks/>
        public event ProductSearchForProductSetup1CompletedEventHandler ProductSearchForProductSetup1Completed;






        /// <summary>
        /// Completion handler for ProductNameValidation, with the same shape as the other handlers
        /// here. It casts the state object to InvokeCompletedEventArgs and passes its results,
        /// error, cancellation flag and user state, in that order, to
        /// ProductNameValidationCompletedEventArgs.
        /// </summary>
        private void OnProductNameValidationOperationCompleted(object arg) {
            // With no subscriber the cast is skipped, and the outcome of the call, including any
            // error, is dropped without notice.
            if ((this.ProductNameValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is raised with this client as sender, so a handler shared by several
                // clients can tell which one finished.
                this.ProductNameValidationCompleted(this, new ProductNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearch(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string strDealerCode) {
            // Invoke serializes the array positionally into the wrapped request and blocks until
            // the reply arrives, so the ten values must stay in the order the service declares
            // them. bActive is sent here as an int, unlike the bool flags of the other searches. A
            // SOAP fault comes back as a thrown exception, not as a return value.
            object[] results = this.Invoke("ProductSearch", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        strDealerCode});
            // The service's return value is the first element of the results array. A null reply
            // passes through the cast as null, so a caller reading its tables must check for that
            // first.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string strDealerCode) {
            // Short overload that forwards every argument with a null userState. The completed
            // event's UserState is then null, so it cannot be used to match overlapping calls to
            // their results.
            this.ProductSearchAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string strDealerCode, object userState) {
            // Creates the callback only on the first async call and caches it in the field. The
            // check is not locked, so two threads starting calls together may each build a
            // delegate; both delegates target the same handler.
            if ((this.ProductSearchOperationCompleted == null)) {
                this.ProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchOperationCompleted);
            }
            // InvokeAsync returns at once. When the reply arrives, the cached callback is posted
            // to the synchronization context captured at this call, which in a UI app is the
            // thread that started it, and userState is handed on unchanged.
            this.InvokeAsync("ProductSearch", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        strDealerCode}, this.ProductSearchOperationCompleted, userState);
        }

        /// <summary>
        /// Turns the base class's untyped completion into the typed ProductSearchCompleted event.
        /// </summary>
        private void OnProductSearchOperationCompleted(object arg) {
            // Checking for subscribers first avoids building args that nobody reads. It also means
            // a failed async call with no subscriber leaves no trace, so subscribe before calling
            // ProductSearchAsync.
            if ((this.ProductSearchCompleted != null)) {
                // For calls started by ProductSearchAsync, InvokeAsync supplies an
                // InvokeCompletedEventArgs to its callback, which is what this cast expects.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState in that order, the same four
                // values every handler in this part forwards.
                this.ProductSearchCompleted(this, new ProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForProductSetup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchForProductSetup(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, string strDealerCode) {
            // Follows the same positional rule as ProductSearch, but IsActive and bShowAll go out
            // as booleans. This ten-argument overload is bound to the plain
            // ProductSearchForProductSetup message; the overload that adds bOnlyTangible uses a
            // different message name.
            object[] results = this.Invoke("ProductSearchForProductSetup", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        strDealerCode});
            // The first result element is cast to DataSet; a null reply stays null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchForProductSetupAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, string strDealerCode) {
            // Forwards a null userState, so overlapping setup searches cannot be told apart
            // through UserState.
            this.ProductSearchForProductSetupAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchForProductSetupAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, string strDealerCode, object userState) {
            // Creates the setup search callback once and reuses it afterwards.
            if ((this.ProductSearchForProductSetupOperationCompleted == null)) {
                this.ProductSearchForProductSetupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchForProductSetupOperationCompleted);
            }
            // The name passed here selects the method description the base class uses to build the
            // request, so it must stay ProductSearchForProductSetup for this ten-value array.
            this.InvokeAsync("ProductSearchForProductSetup", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        strDealerCode}, this.ProductSearchForProductSetupOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSearchForProductSetupCompleted only for calls started by the ten-argument
        /// async overloads, since only they post to this handler.
        /// </summary>
        private void OnProductSearchForProductSetupOperationCompleted(object arg) {
            if ((this.ProductSearchForProductSetupCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchForProductSetupCompleted(this, new ProductSearchForProductSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForRepairProducts", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchForRepairProducts(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, bool bOnlyTrackable, int ProductTypeID, string strDealerCode) {
            // Sends thirteen values in declared order. bOnlyTangible, bOnlyTrackable and
            // ProductTypeID sit between SiteID and strDealerCode, so any added filter must go at
            // the position matching the service's signature.
            object[] results = this.Invoke("ProductSearchForRepairProducts", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        bOnlyTangible,
                        bOnlyTrackable,
                        ProductTypeID,
                        strDealerCode});
            // Returns the first result element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchForRepairProductsAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, bool bOnlyTrackable, int ProductTypeID, string strDealerCode) {
            // Forwards with a null userState.
            this.ProductSearchForRepairProductsAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchForRepairProductsAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, bool bOnlyTrackable, int ProductTypeID, string strDealerCode, object userState) {
            // Builds the repair product callback on first use only.
            if ((this.ProductSearchForRepairProductsOperationCompleted == null)) {
                this.ProductSearchForRepairProductsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchForRepairProductsOperationCompleted);
            }
            // Starts the call without blocking; completion is routed through the cached callback
            // to OnProductSearchForRepairProductsOperationCompleted.
            this.InvokeAsync("ProductSearchForRepairProducts", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        bOnlyTangible,
                        bOnlyTrackable,
                        ProductTypeID,
                        strDealerCode}, this.ProductSearchForRepairProductsOperationCompleted, userState);
        }

        /// <summary>
        /// Unwraps the base class completion and raises ProductSearchForRepairProductsCompleted
        /// when a subscriber exists.
        /// </summary>
        private void OnProductSearchForRepairProductsOperationCompleted(object arg) {
            if ((this.ProductSearchForRepairProductsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchForRepairProductsCompleted(this, new ProductSearchForRepairProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisByRepairOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GPAnalysisByRepairOrder(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intRegionID, int intSiteID, int intAnalysisType, bool blUseSpPriceAsCost, string strCustomerRef, string strCustomerName, int intEmployeeGroupID, int intEmployeeID, int intProductID, int intProductCategoryID, int intProductDepartmentID, int intServiceProviderID, int costCenter, string strDealerCode) {
            // Sends sixteen values in order. dtDateFrom and dtDateTo are written as XML dateTime
            // values, so their DateTimeKind decides whether a UTC marker, a local offset or no
            // zone is sent. blUseSpPriceAsCost and the many ID filters follow exactly as listed.
            object[] results = this.Invoke("GPAnalysisByRepairOrder", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intRegionID,
                        intSiteID,
                        intAnalysisType,
                        blUseSpPriceAsCost,
                        strCustomerRef,
                        strCustomerName,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intProductID,
                        intProductCategoryID,
                        intProductDepartmentID,
                        intServiceProviderID,
                        costCenter,
                        strDealerCode});
            // The analysis comes back as the first result element, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void GPAnalysisByRepairOrderAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intRegionID, int intSiteID, int intAnalysisType, bool blUseSpPriceAsCost, string strCustomerRef, string strCustomerName, int intEmployeeGroupID, int intEmployeeID, int intProductID, int intProductCategoryID, int intProductDepartmentID, int intServiceProviderID, int costCenter, string strDealerCode) {
            // Forwards a null userState to the full overload.
            this.GPAnalysisByRepairOrderAsync(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode, null);
        }

        /// <remarks/>
        public void GPAnalysisByRepairOrderAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intRegionID, int intSiteID, int intAnalysisType, bool blUseSpPriceAsCost, string strCustomerRef, string strCustomerName, int intEmployeeGroupID, int intEmployeeID, int intProductID, int intProductCategoryID, int intProductDepartmentID, int intServiceProviderID, int costCenter, string strDealerCode, object userState) {
            // Creates the analysis callback once per client instance.
            if ((this.GPAnalysisByRepairOrderOperationCompleted == null)) {
                this.GPAnalysisByRepairOrderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGPAnalysisByRepairOrderOperationCompleted);
            }
            // userState is not part of the request; it only travels back in the completion args.
            this.InvokeAsync("GPAnalysisByRepairOrder", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intRegionID,
                        intSiteID,
                        intAnalysisType,
                        blUseSpPriceAsCost,
                        strCustomerRef,
                        strCustomerName,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intProductID,
                        intProductCategoryID,
                        intProductDepartmentID,
                        intServiceProviderID,
                        costCenter,
                        strDealerCode}, this.GPAnalysisByRepairOrderOperationCompleted, userState);
        }

        /// <summary>
        /// Raises GPAnalysisByRepairOrderCompleted with the unwrapped completion values, or does
        /// nothing when nobody is listening.
        /// </summary>
        private void OnGPAnalysisByRepairOrderOperationCompleted(object arg) {
            if ((this.GPAnalysisByRepairOrderCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GPAnalysisByRepairOrderCompleted(this, new GPAnalysisByRepairOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearch01", RequestElementName="ProductSynchronisingSearch01", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSynchronisingSearch01Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSynchronisingSearch01Result")]
        public System.Data.DataSet ProductSynchronisingSearch(string sNameORProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, int iDeptID, int iCatID, string strDealerCode) {
            // This eleven-argument overload is invoked under the plain ProductSynchronisingSearch
            // name, yet its SOAP attribute sends the request element ProductSynchronisingSearch01
            // and reads ProductSynchronisingSearch01Result. The ten-argument overload further down
            // pairs message name ProductSynchronisingSearch1 with the ProductSynchronisingSearch
            // element, so the name strings of both must be changed together if either is touched.
            object[] results = this.Invoke("ProductSynchronisingSearch", new object[] {
                        sNameORProductCode,
                        sSupplierIDList,
                        iProductClassID,
                        iProductTypeID,
                        iManufacturerID,
                        bActiveOnly,
                        ModifiedDate,
                        SearchingDealerCode,
                        iDeptID,
                        iCatID,
                        strDealerCode});
            // Returns the DataSet read from the ProductSynchronisingSearch01Result element.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSynchronisingSearchAsync(string sNameORProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, int iDeptID, int iCatID, string strDealerCode) {
            // Forwards a null userState.
            this.ProductSynchronisingSearchAsync(sNameORProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, iDeptID, iCatID, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSynchronisingSearchAsync(string sNameORProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, int iDeptID, int iCatID, string strDealerCode, object userState) {
            // Builds the synchronising search callback once.
            if ((this.ProductSynchronisingSearchOperationCompleted == null)) {
                this.ProductSynchronisingSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronisingSearchOperationCompleted);
            }
            // Goes out under the ProductSynchronisingSearch name, which resolves to this
            // eleven-value overload and not to the one that carries sName and sProductCode
            // separately.
            this.InvokeAsync("ProductSynchronisingSearch", new object[] {
                        sNameORProductCode,
                        sSupplierIDList,
                        iProductClassID,
                        iProductTypeID,
                        iManufacturerID,
                        bActiveOnly,
                        ModifiedDate,
                        SearchingDealerCode,
                        iDeptID,
                        iCatID,
                        strDealerCode}, this.ProductSynchronisingSearchOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSynchronisingSearchCompleted; calls made through
        /// ProductSynchronisingSearch1Async never reach this handler.
        /// </summary>
        private void OnProductSynchronisingSearchOperationCompleted(object arg) {
            if ((this.ProductSynchronisingSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSynchronisingSearchCompleted(this, new ProductSynchronisingSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForProductSetupTangibleOnly", RequestElementName="ProductSearchForProductSetupTangibleOnly", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSearchForProductSetupTangibleOnlyResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSearchForProductSetupTangibleOnlyResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSearchForProductSetup1")]
        public System.Data.DataSet ProductSearchForProductSetup(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, string strDealerCode) {
            // The base class finds the method description by its message name. The tangible-only
            // overload is therefore invoked as ProductSearchForProductSetup1, the MessageName in
            // its WebMethod attribute, even though the SOAP request element is
            // ProductSearchForProductSetupTangibleOnly. Its eleven values match the ten-argument
            // setup search with bOnlyTangible inserted before strDealerCode.
            object[] results = this.Invoke("ProductSearchForProductSetup1", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        bOnlyTangible,
                        strDealerCode});
            // The first result element, read from ProductSearchForProductSetupTangibleOnlyResult,
            // is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchForProductSetup1Async(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, string strDealerCode) {
            // Forwards a null userState to the full tangible-only overload.
            this.ProductSearchForProductSetup1Async(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchForProductSetup1Async(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, bool bShowAll, int SiteID, bool bOnlyTangible, string strDealerCode, object userState) {
            // Uses a separate lazy callback so tangible-only completions go to their own handler.
            if ((this.ProductSearchForProductSetup1OperationCompleted == null)) {
                this.ProductSearchForProductSetup1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchForProductSetup1OperationCompleted);
            }
            // Uses the same ProductSearchForProductSetup1 name as the blocking call, so the eleven
            // values are matched to the tangible-only description.
            this.InvokeAsync("ProductSearchForProductSetup1", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        bShowAll,
                        SiteID,
                        bOnlyTangible,
                        strDealerCode}, this.ProductSearchForProductSetup1OperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSearchForProductSetup1Completed, not
        /// ProductSearchForProductSetupCompleted, so subscribers to the ten-argument event do not
        /// see tangible-only results.
        /// </summary>
        private void OnProductSearchForProductSetup1OperationCompleted(object arg) {
            if ((this.ProductSearchForProductSetup1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchForProductSetup1Completed(this, new ProductSearchForProductSetup1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForSaleOrderPO", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchForSaleOrderPO(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, int SiteID, bool bOnlyTangible, string strSaleOrderIDs, string strDealerCode) {
            // Sends eleven values in order. strSaleOrderIDs goes out as a single string, and
            // unlike the setup searches there is no bShowAll flag between ManufactureID and
            // SiteID.
            object[] results = this.Invoke("ProductSearchForSaleOrderPO", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        SiteID,
                        bOnlyTangible,
                        strSaleOrderIDs,
                        strDealerCode});
            // Returns the first result element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchForSaleOrderPOAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, int SiteID, bool bOnlyTangible, string strSaleOrderIDs, string strDealerCode) {
            // Forwards a null userState.
            this.ProductSearchForSaleOrderPOAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchForSaleOrderPOAsync(string SearchString, int SupplierID, string AccountCode, bool IsActive, int ProductCategoryID, int DepartmentID, int ManufactureID, int SiteID, bool bOnlyTangible, string strSaleOrderIDs, string strDealerCode, object userState) {
            // Creates the sale order search callback on first use.
            if ((this.ProductSearchForSaleOrderPOOperationCompleted == null)) {
                this.ProductSearchForSaleOrderPOOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchForSaleOrderPOOperationCompleted);
            }
            // Starts the call without blocking; completion goes to
            // OnProductSearchForSaleOrderPOOperationCompleted.
            this.InvokeAsync("ProductSearchForSaleOrderPO", new object[] {
                        SearchString,
                        SupplierID,
                        AccountCode,
                        IsActive,
                        ProductCategoryID,
                        DepartmentID,
                        ManufactureID,
                        SiteID,
                        bOnlyTangible,
                        strSaleOrderIDs,
                        strDealerCode}, this.ProductSearchForSaleOrderPOOperationCompleted, userState);
        }

        /// <summary>
        /// Unlike the handlers above it, this one raises through
        /// ProductSearchForSaleOrderPOCompletedEvent.
        /// </summary>
        private void OnProductSearchForSaleOrderPOOperationCompleted(object arg) {
            // Reads the event member once to see whether any handler is attached.
            if ((this.ProductSearchForSaleOrderPOCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The member is read a second time here. The null-conditional call stops a
                // NullReferenceException if the last subscriber detaches between the check and the
                // raise.
                this.ProductSearchForSaleOrderPOCompletedEvent?.Invoke(this, new ProductSearchForSaleOrderPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportFileColumnList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExportFileColumnList(int ExportFileTypeID, string strDealerCode) {
            // Only two values go out: the export file type and the dealer code.
            object[] results = this.Invoke("ExportFileColumnList", new object[] {
                        ExportFileTypeID,
                        strDealerCode});
            // The column list comes back as the first result element, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ExportFileColumnListAsync(int ExportFileTypeID, string strDealerCode) {
            // Forwards a null userState.
            this.ExportFileColumnListAsync(ExportFileTypeID, strDealerCode, null);
        }

        /// <remarks/>
        public void ExportFileColumnListAsync(int ExportFileTypeID, string strDealerCode, object userState) {
            // Creates the export column callback on first use.
            if ((this.ExportFileColumnListOperationCompleted == null)) {
                this.ExportFileColumnListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExportFileColumnListOperationCompleted);
            }
            // Starts the export column query without blocking.
            this.InvokeAsync("ExportFileColumnList", new object[] {
                        ExportFileTypeID,
                        strDealerCode}, this.ExportFileColumnListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ExportFileColumnListCompletedEvent through a null-conditional call after the null
        /// check, so a subscriber removed in between does not cause an exception.
        /// </summary>
        private void OnExportFileColumnListOperationCompleted(object arg) {
            if ((this.ExportFileColumnListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ExportFileColumnListCompletedEvent?.Invoke(this, new ExportFileColumnListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductSynchronisingSearch1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearch", RequestElementName="ProductSynchronisingSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductSynchronisingSearchResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductSynchronisingSearchResult")]
        public System.Data.DataSet ProductSynchronisingSearch(string sName, string sProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, string strDealerCode) {
            // This ten-argument overload carries MessageName ProductSynchronisingSearch1, so it is
            // invoked by that name, while its SOAP attribute uses the ProductSynchronisingSearch
            // request and result elements. It sends sName and sProductCode as two values, where
            // the eleven-argument overload sends a single sNameORProductCode and adds iDeptID and
            // iCatID.
            object[] results = this.Invoke("ProductSynchronisingSearch1", new object[] {
                        sName,
                        sProductCode,
                        sSupplierIDList,
                        iProductClassID,
                        iProductTypeID,
                        iManufacturerID,
                        bActiveOnly,
                        ModifiedDate,
                        SearchingDealerCode,
                        strDealerCode});
            // Returns the DataSet read from ProductSynchronisingSearchResult.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSynchronisingSearch1Async(string sName, string sProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, string strDealerCode) {
            // Forwards a null userState.
            this.ProductSynchronisingSearch1Async(sName, sProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSynchronisingSearch1Async(string sName, string sProductCode, string sSupplierIDList, int iProductClassID, int iProductTypeID, int iManufacturerID, bool bActiveOnly, System.DateTime ModifiedDate, string SearchingDealerCode, string strDealerCode, object userState) {
            // Has its own lazy callback, kept apart from the eleven-argument search's field.
            if ((this.ProductSynchronisingSearch1OperationCompleted == null)) {
                this.ProductSynchronisingSearch1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronisingSearch1OperationCompleted);
            }
            // Invoked as ProductSynchronisingSearch1 to match the blocking call and the
            // MessageName.
            this.InvokeAsync("ProductSynchronisingSearch1", new object[] {
                        sName,
                        sProductCode,
                        sSupplierIDList,
                        iProductClassID,
                        iProductTypeID,
                        iManufacturerID,
                        bActiveOnly,
                        ModifiedDate,
                        SearchingDealerCode,
                        strDealerCode}, this.ProductSynchronisingSearch1OperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSynchronisingSearch1CompletedEvent with the same
        /// check-then-null-conditional pattern as the sale order and export handlers.
        /// </summary>
        private void OnProductSynchronisingSearch1OperationCompleted(object arg) {
            if ((this.ProductSynchronisingSearch1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSynchronisingSearch1CompletedEvent?.Invoke(this, new ProductSynchronisingSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearchForService", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSynchronisingSearchForService(string ProductIDs, string dealerCode, System.DateTime mDate, string strDealerCode) {
            // Sends four values: ProductIDs as one string, then dealerCode, the mDate timestamp
            // and strDealerCode. The two dealer code strings are separate parameters, and nothing
            // here checks which is which, so they must not be swapped.
            object[] results = this.Invoke("ProductSynchronisingSearchForService", new object[] {
                        ProductIDs,
                        dealerCode,
                        mDate,
                        strDealerCode});
            // The first result element is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSynchronisingSearchForServiceAsync(string ProductIDs, string dealerCode, System.DateTime mDate, string strDealerCode) {
            // Forwards a null userState.
            this.ProductSynchronisingSearchForServiceAsync(ProductIDs, dealerCode, mDate, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSynchronisingSearchForServiceAsync(string ProductIDs, string dealerCode, System.DateTime mDate, string strDealerCode, object userState) {
            // Creates the service synchronising callback on first use.
            if ((this.ProductSynchronisingSearchForServiceOperationCompleted == null)) {
                this.ProductSynchronisingSearchForServiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronisingSearchForServiceOperationCompleted);
            }
            // mDate is written as an XML dateTime, so its DateTimeKind shapes the zone part of the
            // value sent.
            this.InvokeAsync("ProductSynchronisingSearchForService", new object[] {
                        ProductIDs,
                        dealerCode,
                        mDate,
                        strDealerCode}, this.ProductSynchronisingSearchForServiceOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSynchronisingSearchForServiceCompletedEvent when a handler is attached,
        /// using the guarded two-read pattern.
        /// </summary>
        private void OnProductSynchronisingSearchForServiceOperationCompleted(object arg) {
            if ((this.ProductSynchronisingSearchForServiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSynchronisingSearchForServiceCompletedEvent?.Invoke(this, new ProductSynchronisingSearchForServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchRetail(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            // Sends seventeen values, the longest request in this part. The first nine follow the
            // ProductSearch layout, with bActive again an int. They are followed by the
            // description, department, attribute, country, site, handset and tariff filters, with
            // strDealerCode last.
            object[] results = this.Invoke("ProductSearchRetail", new object[] {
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
            // The first result element is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ProductSearchRetailAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode) {
            // Forwards a null userState.
            this.ProductSearchRetailAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, null);
        }

        /// <remarks/>
        public void ProductSearchRetailAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, string strDealerCode, object userState) {
            // Creates the retail search callback on first use.
            if ((this.ProductSearchRetailOperationCompleted == null)) {
                this.ProductSearchRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchRetailOperationCompleted);
            }
            // Starts the call without blocking; userState comes back unchanged in the completion
            // args.
            this.InvokeAsync("ProductSearchRetail", new object[] {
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
                        strDealerCode}, this.ProductSearchRetailOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProductSearchRetailCompletedEvent through the same check-then-null-conditional
        /// pattern, so a subscriber detaching between the two reads does not cause an exception.
        /// </summary>
        private void OnProductSearchRetailOperationCompleted(object arg) {
            if ((this.ProductSearchRetailCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchRetailCompletedEvent?.Invoke(this, new ProductSearchRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
