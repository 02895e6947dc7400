/*
 * Client-side calls to a remote SOAP service for product lists, product saves and deletes,
 * attribute lists, dispatched items and country commissions, each sent as a document/literal
 * wrapped message. Each operation has a blocking method that packs its arguments into an object
 * array for Invoke and casts the first result. It also has an Async overload pair, where the
 * shorter overload forwards a null user state, and a private handler that turns the finished call
 * into the matching Completed event. Each Async method creates a SendOrPostCallback field on first
 * use and then reuses it to reach that handler, so the field, the handler and the event for one
 * operation form a chain.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
using System.Data;
/// <remarks/>
public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
    
    /// <summary>
    /// Runs when an asynchronous ProductListwithLookupData call ends. The base protocol passes an
    /// InvokeCompletedEventArgs boxed as object, so the cast below depends on the base class and
    /// does not check anything itself.
    /// </summary>
    private void OnProductListwithLookupDataOperationCompleted(object arg) {
        // Without a subscriber the call still runs to its end on the wire, but its result, error
        // and cancellation flag are dropped here and reach nobody.
        if ((this.ProductListwithLookupDataCompleted != null)) {
            // The cast is unchecked at compile time; it holds because InvokeAsync was the only
            // thing that scheduled this callback.
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            // All four parts move into the operation's own args type, so handlers read a typed
            // result instead of indexing the raw array; the sender passed on is this proxy.
            this.ProductListwithLookupDataCompleted(this, new ProductListwithLookupDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeListForProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet AttributeListForProduct(int iAttributeID, int iAttributeCategoryID, int iIsTariff, string strDealerCode) {
        // Invoke serializes the array in order as the children of the wrapped request element,
        // then blocks until the reply is read. The order here must therefore match the service's
        // parameters. A SOAP fault comes back as a thrown exception, not as a result. The first
        // argument is matched to this proxy method by name, so renaming the method without
        // renaming the string breaks the call.
        object[] results = this.Invoke("AttributeListForProduct", new object[] {
                    iAttributeID,
                    iAttributeCategoryID,
                    iIsTariff,
                    strDealerCode});
        // Element 0 holds the service's return value. A cast to a reference type gives null rather
        // than throwing when the reply carries no value, so callers must test for null before
        // reading tables.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void AttributeListForProductAsync(int iAttributeID, int iAttributeCategoryID, int iIsTariff, string strDealerCode) {
        // Forwards with a null user state. A caller that needs to tell overlapping calls apart in
        // the Completed handler must use the overload that takes userState.
        this.AttributeListForProductAsync(iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode, null);
    }
    
    /// <remarks/>
    public void AttributeListForProductAsync(int iAttributeID, int iAttributeCategoryID, int iIsTariff, string strDealerCode, object userState) {
        // The delegate is built once and cached in the field, so later calls reuse one instance.
        // The check takes no lock, so two threads racing here can each build one, but both point
        // at the same handler.
        if ((this.AttributeListForProductOperationCompleted == null)) {
            // Binding to the private handler here is what links InvokeAsync's completion to the
            // public AttributeListForProductCompleted event.
            this.AttributeListForProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeListForProductOperationCompleted);
        }
        // Returns at once. When the reply, a fault or a cancellation arrives, the callback is
        // posted to the synchronization context captured at this call, so in a UI application the
        // Completed event runs on the calling thread. userState comes back unchanged in the event
        // args, and the base class rejects a non-null state that is already held by a pending
        // call.
        this.InvokeAsync("AttributeListForProduct", new object[] {
                    iAttributeID,
                    iAttributeCategoryID,
                    iIsTariff,
                    strDealerCode}, this.AttributeListForProductOperationCompleted, userState);
    }
    
    /// <summary>
    /// The same hand-off as the other handlers, for AttributeListForProduct: cast arg, wrap its
    /// four parts, and raise the event only when someone is subscribed.
    /// </summary>
    private void OnAttributeListForProductOperationCompleted(object arg) {
        if ((this.AttributeListForProductCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            // Error is passed through rather than thrown here, so a failed call reaches handlers
            // as an args object whose Error is set.
            this.AttributeListForProductCompleted(this, new AttributeListForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeListForProductType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet AttributeListForProductType(int ProductTypeID, string strDealerCode) {
        // Only two values travel, the product type and the dealer code. The dealer code is the
        // last element of every request built in this class.
        object[] results = this.Invoke("AttributeListForProductType", new object[] {
                    ProductTypeID,
                    strDealerCode});
        // Gives a DataSet built freshly from the reply, or null when the reply carries no value.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void AttributeListForProductTypeAsync(int ProductTypeID, string strDealerCode) {
        // Passing null as userState means the Completed handler cannot link this reply to a
        // particular request.
        this.AttributeListForProductTypeAsync(ProductTypeID, strDealerCode, null);
    }
    
    /// <remarks/>
    public void AttributeListForProductTypeAsync(int ProductTypeID, string strDealerCode, object userState) {
        // Lazy, one-time creation as above; the field is shared by every
        // AttributeListForProductType call on this proxy instance.
        if ((this.AttributeListForProductTypeOperationCompleted == null)) {
            this.AttributeListForProductTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeListForProductTypeOperationCompleted);
        }
        // The parameter names and order must match the blocking AttributeListForProductType above,
        // because both serialize to the same request element.
        this.InvokeAsync("AttributeListForProductType", new object[] {
                    ProductTypeID,
                    strDealerCode}, this.AttributeListForProductTypeOperationCompleted, userState);
    }
    
    /// <summary>
    /// Raises AttributeListForProductTypeCompleted only when a handler is attached; otherwise the
    /// finished call is dropped without any notice.
    /// </summary>
    private void OnAttributeListForProductTypeOperationCompleted(object arg) {
        if ((this.AttributeListForProductTypeCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.AttributeListForProductTypeCompleted(this, new AttributeListForProductTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductSave(System.Data.DataSet dsChanges, string strDealerCode) {
        // The DataSet is serialized with its schema as a diffgram, so row states such as added,
        // modified and deleted travel to the service. Calling AcceptChanges on dsChanges before
        // this call would leave nothing marked as changed.
        object[] results = this.Invoke("ProductSave", new object[] {
                    dsChanges,
                    strDealerCode});
        // The returned DataSet is a separate object read from the reply. dsChanges is not updated
        // in place, so anything the service sends back must be read from this return value.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
        // Short form of the asynchronous save; the result arrives only through
        // ProductSaveCompleted.
        this.ProductSaveAsync(dsChanges, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
        // The same once-only creation guard, applied to ProductSaveOperationCompleted.
        if ((this.ProductSaveOperationCompleted == null)) {
            this.ProductSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSaveOperationCompleted);
        }
        // dsChanges is serialized when the request is written, not now. If the caller changes the
        // DataSet before that happens, the later contents may be sent, so leave it untouched until
        // the Completed event fires.
        this.InvokeAsync("ProductSave", new object[] {
                    dsChanges,
                    strDealerCode}, this.ProductSaveOperationCompleted, userState);
    }
    
    /// <summary>
    /// Forwards the outcome of an asynchronous ProductSave to its event, with the same
    /// null-subscriber rule as the other handlers.
    /// </summary>
    private void OnProductSaveOperationCompleted(object arg) {
        if ((this.ProductSaveCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductSaveCompleted(this, new ProductSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForAddOn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductListForAddOn(int ProductID, System.DateTime EffectiveDate, int CountryID, int iSiteID, string strDealerCode) {
        // Five values go in this order: product, effective date, country, site and dealer code.
        // The DateTime is written in its XML form, so its Kind decides whether a time-zone offset
        // goes with it.
        object[] results = this.Invoke("ProductListForAddOn", new object[] {
                    ProductID,
                    EffectiveDate,
                    CountryID,
                    iSiteID,
                    strDealerCode});
        // The cast returns the deserialized DataSet, or null if the reply has no element for it.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductListForAddOnAsync(int ProductID, System.DateTime EffectiveDate, int CountryID, int iSiteID, string strDealerCode) {
        // Adds a null userState and delegates to the full overload.
        this.ProductListForAddOnAsync(ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductListForAddOnAsync(int ProductID, System.DateTime EffectiveDate, int CountryID, int iSiteID, string strDealerCode, object userState) {
        // Caches ProductListForAddOnOperationCompleted on first use so each later call reuses the
        // same callback.
        if ((this.ProductListForAddOnOperationCompleted == null)) {
            this.ProductListForAddOnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListForAddOnOperationCompleted);
        }
        // Same argument order as the blocking ProductListForAddOn; a mismatch here would send the
        // values under the wrong element names.
        this.InvokeAsync("ProductListForAddOn", new object[] {
                    ProductID,
                    EffectiveDate,
                    CountryID,
                    iSiteID,
                    strDealerCode}, this.ProductListForAddOnOperationCompleted, userState);
    }
    
    /// <summary>
    /// Turns the raw completion into ProductListForAddOnCompletedEventArgs and raises the event
    /// when it has subscribers.
    /// </summary>
    private void OnProductListForAddOnOperationCompleted(object arg) {
        if ((this.ProductListForAddOnCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductListForAddOnCompleted(this, new ProductListForAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSaveFromAddOn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductSaveFromAddOn(System.Data.DataSet dsChanges, int iSiteID, string strDealerCode) {
        // Sends the changed rows together with a site id and the dealer code. Row states ride in
        // the diffgram as in ProductSave, so unchanged rows carry no pending edits.
        object[] results = this.Invoke("ProductSaveFromAddOn", new object[] {
                    dsChanges,
                    iSiteID,
                    strDealerCode});
        // Like ProductSave, the saved result comes back as a new DataSet rather than in dsChanges.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductSaveFromAddOnAsync(System.Data.DataSet dsChanges, int iSiteID, string strDealerCode) {
        // Forwards to the userState overload with null.
        this.ProductSaveFromAddOnAsync(dsChanges, iSiteID, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductSaveFromAddOnAsync(System.Data.DataSet dsChanges, int iSiteID, string strDealerCode, object userState) {
        // Lazily builds the callback for ProductSaveFromAddOn; after the first call the field is
        // never null again.
        if ((this.ProductSaveFromAddOnOperationCompleted == null)) {
            this.ProductSaveFromAddOnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSaveFromAddOnOperationCompleted);
        }
        // The request is built from these three values in this fixed order, matching the blocking
        // method.
        this.InvokeAsync("ProductSaveFromAddOn", new object[] {
                    dsChanges,
                    iSiteID,
                    strDealerCode}, this.ProductSaveFromAddOnOperationCompleted, userState);
    }
    
    /// <summary>
    /// Delivers the ProductSaveFromAddOn outcome to subscribers; with none, the reply and any error
    /// are dropped.
    /// </summary>
    private void OnProductSaveFromAddOnOperationCompleted(object arg) {
        if ((this.ProductSaveFromAddOnCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductSaveFromAddOnCompleted(this, new ProductSaveFromAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductsSaveByCategory", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public int ProductsSaveByCategory(int iProductCategoryID, int iReplenishingFormulaID, int iUpdatedEmployeeID, System.DateTime dtUpdatedDate, string strDealerCode) {
        // Five scalar values are sent, with the update date last before the dealer code. Ints and
        // the DateTime are boxed into the array, and the serializer writes them back out by their
        // declared types.
        object[] results = this.Invoke("ProductsSaveByCategory", new object[] {
                    iProductCategoryID,
                    iReplenishingFormulaID,
                    iUpdatedEmployeeID,
                    dtUpdatedDate,
                    strDealerCode});
        // Unlike the DataSet calls, this cast unboxes, so results[0] must hold a boxed int; a null
        // there would throw instead of returning a value.
        return ((int)(results[0]));
    }
    
    /// <remarks/>
    public void ProductsSaveByCategoryAsync(int iProductCategoryID, int iReplenishingFormulaID, int iUpdatedEmployeeID, System.DateTime dtUpdatedDate, string strDealerCode) {
        // Null userState forwarding for ProductsSaveByCategory.
        this.ProductsSaveByCategoryAsync(iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductsSaveByCategoryAsync(int iProductCategoryID, int iReplenishingFormulaID, int iUpdatedEmployeeID, System.DateTime dtUpdatedDate, string strDealerCode, object userState) {
        // One delegate per proxy instance, created on first use and reused by every later call.
        if ((this.ProductsSaveByCategoryOperationCompleted == null)) {
            this.ProductsSaveByCategoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductsSaveByCategoryOperationCompleted);
        }
        // The same five values in the same order as the blocking method; the int result is read
        // later through ProductsSaveByCategoryCompletedEventArgs.
        this.InvokeAsync("ProductsSaveByCategory", new object[] {
                    iProductCategoryID,
                    iReplenishingFormulaID,
                    iUpdatedEmployeeID,
                    dtUpdatedDate,
                    strDealerCode}, this.ProductsSaveByCategoryOperationCompleted, userState);
    }
    
    /// <summary>
    /// Handler for ProductsSaveByCategory; it copies the completion data into the typed args and
    /// fires the event only when it has subscribers.
    /// </summary>
    private void OnProductsSaveByCategoryOperationCompleted(object arg) {
        if ((this.ProductsSaveByCategoryCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductsSaveByCategoryCompleted(this, new ProductsSaveByCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductAttributeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductAttributeList(int iProductID, string strDealerCode) {
        // Takes just a product id and the dealer code.
        object[] results = this.Invoke("ProductAttributeList", new object[] {
                    iProductID,
                    strDealerCode});
        // Returns the reply's DataSet, which is null when the reply carries no value.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductAttributeListAsync(int iProductID, string strDealerCode) {
        // Forwards with a null state, so a handler cannot tell overlapping ProductAttributeList
        // replies apart.
        this.ProductAttributeListAsync(iProductID, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductAttributeListAsync(int iProductID, string strDealerCode, object userState) {
        // Builds the ProductAttributeList callback once and keeps it for later calls.
        if ((this.ProductAttributeListOperationCompleted == null)) {
            this.ProductAttributeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductAttributeListOperationCompleted);
        }
        // Arguments mirror the blocking ProductAttributeList exactly.
        this.InvokeAsync("ProductAttributeList", new object[] {
                    iProductID,
                    strDealerCode}, this.ProductAttributeListOperationCompleted, userState);
    }
    
    /// <summary>
    /// Raises ProductAttributeListCompleted when attached, passing through error and cancellation
    /// as received.
    /// </summary>
    private void OnProductAttributeListOperationCompleted(object arg) {
        if ((this.ProductAttributeListCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductAttributeListCompleted(this, new ProductAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/productdelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public bool productdelete(System.Data.DataSet dsChanges, string strDealerCode) {
        // The lowercase "productdelete" here matches the C# method name, which is how Invoke finds
        // the operation's mapping, so the two must change together. The rows to delete travel as a
        // diffgram, so they must still be present with their row states when this is called.
        object[] results = this.Invoke("productdelete", new object[] {
                    dsChanges,
                    strDealerCode});
        // Unboxes a bool from results[0]; a missing value there would throw rather than read as
        // false.
        return ((bool)(results[0]));
    }
    
    /// <remarks/>
    public void productdeleteAsync(System.Data.DataSet dsChanges, string strDealerCode) {
        // Null userState variant of the asynchronous delete.
        this.productdeleteAsync(dsChanges, strDealerCode, null);
    }
    
    /// <remarks/>
    public void productdeleteAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
        // Note the lowercase names in this chain: the field, the handler
        // OnproductdeleteOperationCompleted and the event all follow the operation name.
        if ((this.productdeleteOperationCompleted == null)) {
            this.productdeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnproductdeleteOperationCompleted);
        }
        // The DataSet is serialized when the request is sent, so keep it unchanged until
        // productdeleteCompleted fires.
        this.InvokeAsync("productdelete", new object[] {
                    dsChanges,
                    strDealerCode}, this.productdeleteOperationCompleted, userState);
    }
    
    /// <summary>
    /// Wraps the completion in productdeleteCompletedEventArgs and raises productdeleteCompleted if
    /// it has a subscriber.
    /// </summary>
    private void OnproductdeleteOperationCompleted(object arg) {
        if ((this.productdeleteCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.productdeleteCompleted(this, new productdeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryforSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductCommissionCountryforSynchronizing(int ProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
        // Sends a supplier id, a date, a boolean flag and the dealer code. The bool travels as an
        // XML boolean value in the third position.
        object[] results = this.Invoke("ProductCommissionCountryforSynchronizing", new object[] {
                    ProductSupplierID,
                    EffectiveDate,
                    Latest,
                    strDealerCode});
        // A DataSet cast, so an empty reply gives null rather than an exception.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductCommissionCountryforSynchronizingAsync(int ProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
        // Null userState forwarding for ProductCommissionCountryforSynchronizing.
        this.ProductCommissionCountryforSynchronizingAsync(ProductSupplierID, EffectiveDate, Latest, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductCommissionCountryforSynchronizingAsync(int ProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
        // Once-only callback creation for this operation.
        if ((this.ProductCommissionCountryforSynchronizingOperationCompleted == null)) {
            this.ProductCommissionCountryforSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountryforSynchronizingOperationCompleted);
        }
        // Four values in the same order as the synchronous call.
        this.InvokeAsync("ProductCommissionCountryforSynchronizing", new object[] {
                    ProductSupplierID,
                    EffectiveDate,
                    Latest,
                    strDealerCode}, this.ProductCommissionCountryforSynchronizingOperationCompleted, userState);
    }
    
    /// <summary>
    /// Hands the synchronizing-list outcome to its event, or drops it when nobody listens.
    /// </summary>
    private void OnProductCommissionCountryforSynchronizingOperationCompleted(object arg) {
        if ((this.ProductCommissionCountryforSynchronizingCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductCommissionCountryforSynchronizingCompleted(this, new ProductCommissionCountryforSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DispatchedItemDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet DispatchedItemDetails(int ProductID, int CustomerID, int ChannelID, string TrackableNo, int ProductClassID, int TrackableItemID, bool WithConnected, string strDealerCode) {
        // Eight values are sent, the largest request in this class; TrackableNo is the only string
        // besides the dealer code, and WithConnected is the only bool. The positions must match
        // the service, because nothing checks the order at compile time.
        object[] results = this.Invoke("DispatchedItemDetails", new object[] {
                    ProductID,
                    CustomerID,
                    ChannelID,
                    TrackableNo,
                    ProductClassID,
                    TrackableItemID,
                    WithConnected,
                    strDealerCode});
        // Returns the deserialized DataSet or null.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void DispatchedItemDetailsAsync(int ProductID, int CustomerID, int ChannelID, string TrackableNo, int ProductClassID, int TrackableItemID, bool WithConnected, string strDealerCode) {
        // Passes all eight values through and adds a null userState.
        this.DispatchedItemDetailsAsync(ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode, null);
    }
    
    /// <remarks/>
    public void DispatchedItemDetailsAsync(int ProductID, int CustomerID, int ChannelID, string TrackableNo, int ProductClassID, int TrackableItemID, bool WithConnected, string strDealerCode, object userState) {
        // The DispatchedItemDetails callback is made once and shared by every asynchronous call on
        // this instance.
        if ((this.DispatchedItemDetailsOperationCompleted == null)) {
            this.DispatchedItemDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDispatchedItemDetailsOperationCompleted);
        }
        // Same eight-value order as the blocking DispatchedItemDetails.
        this.InvokeAsync("DispatchedItemDetails", new object[] {
                    ProductID,
                    CustomerID,
                    ChannelID,
                    TrackableNo,
                    ProductClassID,
                    TrackableItemID,
                    WithConnected,
                    strDealerCode}, this.DispatchedItemDetailsOperationCompleted, userState);
    }
    
    /// <summary>
    /// Raises DispatchedItemDetailsCompleted with the typed args when subscribed.
    /// </summary>
    private void OnDispatchedItemDetailsOperationCompleted(object arg) {
        if ((this.DispatchedItemDetailsCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.DispatchedItemDetailsCompleted(this, new DispatchedItemDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryListForID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductCommissionCountryListForID(int iProductSupplierID, string strDealerCode) {
        // Two-value request keyed on a supplier id.
        object[] results = this.Invoke("ProductCommissionCountryListForID", new object[] {
                    iProductSupplierID,
                    strDealerCode});
        // DataSet result, which is null when the reply carries no value.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListForIDAsync(int iProductSupplierID, string strDealerCode) {
        // Forwards with null userState.
        this.ProductCommissionCountryListForIDAsync(iProductSupplierID, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListForIDAsync(int iProductSupplierID, string strDealerCode, object userState) {
        // Creates the ProductCommissionCountryListForID callback on first use.
        if ((this.ProductCommissionCountryListForIDOperationCompleted == null)) {
            this.ProductCommissionCountryListForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountryListForIDOperationCompleted);
        }
        // The argument order matches the blocking call.
        this.InvokeAsync("ProductCommissionCountryListForID", new object[] {
                    iProductSupplierID,
                    strDealerCode}, this.ProductCommissionCountryListForIDOperationCompleted, userState);
    }
    
    /// <summary>
    /// Passes the ProductCommissionCountryListForID outcome to its event when it has listeners.
    /// </summary>
    private void OnProductCommissionCountryListForIDOperationCompleted(object arg) {
        if ((this.ProductCommissionCountryListForIDCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductCommissionCountryListForIDCompleted(this, new ProductCommissionCountryListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryListForIDandEffectiveDate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductCommissionCountryListForIDandEffectiveDate(int iProductSupplierID, System.DateTime EffectiveDate, string strDealerCode) {
        // Like ProductCommissionCountryListForID, but also sends a date, whose DateTime Kind
        // affects how it is written.
        object[] results = this.Invoke("ProductCommissionCountryListForIDandEffectiveDate", new object[] {
                    iProductSupplierID,
                    EffectiveDate,
                    strDealerCode});
        // Returns the reply's DataSet, or null.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListForIDandEffectiveDateAsync(int iProductSupplierID, System.DateTime EffectiveDate, string strDealerCode) {
        // Null userState overload for the effective-date variant.
        this.ProductCommissionCountryListForIDandEffectiveDateAsync(iProductSupplierID, EffectiveDate, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListForIDandEffectiveDateAsync(int iProductSupplierID, System.DateTime EffectiveDate, string strDealerCode, object userState) {
        // Lazy callback creation for this operation, checked on every call.
        if ((this.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted == null)) {
            this.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountryListForIDandEffectiveDateOperationCompleted);
        }
        // Three values in the order the blocking method uses.
        this.InvokeAsync("ProductCommissionCountryListForIDandEffectiveDate", new object[] {
                    iProductSupplierID,
                    EffectiveDate,
                    strDealerCode}, this.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted, userState);
    }
    
    /// <summary>
    /// Raises ProductCommissionCountryListForIDandEffectiveDateCompleted only when a handler is
    /// attached.
    /// </summary>
    private void OnProductCommissionCountryListForIDandEffectiveDateOperationCompleted(object arg) {
        if ((this.ProductCommissionCountryListForIDandEffectiveDateCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductCommissionCountryListForIDandEffectiveDateCompleted(this, new ProductCommissionCountryListForIDandEffectiveDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ProductCommissionCountryList(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, int iCheckExistance, string strDealerCode) {
        // Seven values; iCheckExistance is sent as a plain int in the sixth position.
        object[] results = this.Invoke("ProductCommissionCountryList", new object[] {
                    iProductID,
                    iCountryID,
                    iProductSupplierID,
                    iSupplierID,
                    dtEffectiveDate,
                    iCheckExistance,
                    strDealerCode});
        // DataSet result taken from element 0.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListAsync(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, int iCheckExistance, string strDealerCode) {
        // Forwards all seven values plus a null userState.
        this.ProductCommissionCountryListAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ProductCommissionCountryListAsync(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, int iCheckExistance, string strDealerCode, object userState) {
        // One cached callback for ProductCommissionCountryList per proxy.
        if ((this.ProductCommissionCountryListOperationCompleted == null)) {
            this.ProductCommissionCountryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountryListOperationCompleted);
        }
        // The order must match the synchronous ProductCommissionCountryList.
        this.InvokeAsync("ProductCommissionCountryList", new object[] {
                    iProductID,
                    iCountryID,
                    iProductSupplierID,
                    iSupplierID,
                    dtEffectiveDate,
                    iCheckExistance,
                    strDealerCode}, this.ProductCommissionCountryListOperationCompleted, userState);
    }
    
    /// <summary>
    /// Completion handler; it has no effect when the event has no subscribers.
    /// </summary>
    private void OnProductCommissionCountryListOperationCompleted(object arg) {
        if ((this.ProductCommissionCountryListCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ProductCommissionCountryListCompleted(this, new ProductCommissionCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductCommissionCountry", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public System.Data.DataSet ListProductCommissionCountry(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, bool bFuture, string strDealerCode) {
        // Has the same first five values as ProductCommissionCountryList, but its sixth is the
        // bool bFuture instead of an int, so the two calls are not interchangeable.
        object[] results = this.Invoke("ListProductCommissionCountry", new object[] {
                    iProductID,
                    iCountryID,
                    iProductSupplierID,
                    iSupplierID,
                    dtEffectiveDate,
                    bFuture,
                    strDealerCode});
        // Returns the deserialized DataSet or null.
        return ((System.Data.DataSet)(results[0]));
    }
    
    /// <remarks/>
    public void ListProductCommissionCountryAsync(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, bool bFuture, string strDealerCode) {
        // Null userState forwarding.
        this.ListProductCommissionCountryAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode, null);
    }
    
    /// <remarks/>
    public void ListProductCommissionCountryAsync(int iProductID, int iCountryID, int iProductSupplierID, int iSupplierID, System.DateTime dtEffectiveDate, bool bFuture, string strDealerCode, object userState) {
        // Creates the ListProductCommissionCountry callback once.
        if ((this.ListProductCommissionCountryOperationCompleted == null)) {
            this.ListProductCommissionCountryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductCommissionCountryOperationCompleted);
        }
        // Seven values in the blocking method's order.
        this.InvokeAsync("ListProductCommissionCountry", new object[] {
                    iProductID,
                    iCountryID,
                    iProductSupplierID,
                    iSupplierID,
                    dtEffectiveDate,
                    bFuture,
                    strDealerCode}, this.ListProductCommissionCountryOperationCompleted, userState);
    }
    
    /// <summary>
    /// Raises ListProductCommissionCountryCompleted when there are subscribers.
    /// </summary>
    private void OnListProductCommissionCountryOperationCompleted(object arg) {
        if ((this.ListProductCommissionCountryCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.ListProductCommissionCountryCompleted(this, new ListProductCommissionCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductCommissionCountryForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public bool SaveProductCommissionCountryForSynchronizing(System.Data.DataSet dsChanges, string strDealerCode) {
        // Sends the changed rows as a diffgram with the dealer code; the bool reply is the only
        // feedback, since no DataSet comes back.
        object[] results = this.Invoke("SaveProductCommissionCountryForSynchronizing", new object[] {
                    dsChanges,
                    strDealerCode});
        // Unboxes the bool reply, which throws if results[0] is null.
        return ((bool)(results[0]));
    }
    
    /// <remarks/>
    public void SaveProductCommissionCountryForSynchronizingAsync(System.Data.DataSet dsChanges, string strDealerCode) {
        // Null userState variant.
        this.SaveProductCommissionCountryForSynchronizingAsync(dsChanges, strDealerCode, null);
    }
    
    /// <remarks/>
    public void SaveProductCommissionCountryForSynchronizingAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
        // The lazy, once-only callback guard for this save.
        if ((this.SaveProductCommissionCountryForSynchronizingOperationCompleted == null)) {
            this.SaveProductCommissionCountryForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveProductCommissionCountryForSynchronizingOperationCompleted);
        }
        // Keep dsChanges unchanged until the Completed event, because it is serialized when the
        // request is written.
        this.InvokeAsync("SaveProductCommissionCountryForSynchronizing", new object[] {
                    dsChanges,
                    strDealerCode}, this.SaveProductCommissionCountryForSynchronizingOperationCompleted, userState);
    }
    
    /// <summary>
    /// Delivers the synchronizing save's bool outcome to subscribers, or drops it when none are
    /// attached.
    /// </summary>
    private void OnSaveProductCommissionCountryForSynchronizingOperationCompleted(object arg) {
        if ((this.SaveProductCommissionCountryForSynchronizingCompleted != null)) {
            System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
            this.SaveProductCommissionCountryForSynchronizingCompleted(this, new SaveProductCommissionCountryForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
        }
    }
    
    /// <remarks/>
    [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductCommissionCountry", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
    public bool SaveProductCommissionCountry(System.Data.DataSet dsChanges, string strDealerCode) {
        // Same request shape as SaveProductCommissionCountryForSynchronizing, but sent as a
        // different operation.
        object[] results = this.Invoke("SaveProductCommissionCountry", new object[] {
                    dsChanges,
                    strDealerCode});
        // Unboxes the bool from the reply; a null results[0] would throw here.
        return ((bool)(results[0]));
    }
    
    /// <remarks/>
    public void SaveProductCommissionCountryAsync(System.Data.DataSet dsChanges, string strDealerCode) {
        // Forwards to the overload that takes userState, passing null.
        this.SaveProductCommissionCountryAsync(dsChanges, strDealerCode, null);
    }
}
}
