/*
 * Client calls to the wsMain SOAP service covering product-category commissions, cash-back payment
 * terms, product classes and categories, BestDealReport, handset/tariff price and commission data,
 * and HansetTariffMetrix, with strDealerCode as the last argument of every operation. Each
 * synchronous wrapper packs its arguments into an object array in declared order, passes that
 * array and the operation name to the inherited Invoke, and casts element 0 of the reply array to
 * the declared return type. The async path has three steps: a short overload supplies a null
 * userState, the full overload creates a per-operation SendOrPostCallback field on first use and
 * passes it to InvokeAsync, and a private On...OperationCompleted method turns the raw
 * InvokeCompletedEventArgs into an operation-specific args object raised on that operation's
 * event. These callback fields and events are instance state, shared by every async call of the
 * same operation made through one proxy object.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionElementListFo" +
            "rID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionElementListForID(int ProductCategoryCommissionElementID, string strDealerCode) {
            // Invoke finds this operation's SOAP metadata by the name string, so the string must
            // match the C# method name exactly. The array elements are matched to the declared
            // parameters by position, so ProductCategoryCommissionElementID must stay first and
            // strDealerCode second, or the values are sent under the wrong element names.
            object[] results = this.Invoke("ProductCategoryCommissionElementListForID", new object[] {
                        ProductCategoryCommissionElementID,
                        strDealerCode});
            // Invoke returns the reply parts as an object array whose element 0 is the operation's
            // return value. The reference cast passes a null element through, so the caller
            // receives a null DataSet rather than an exception and should check before reading
            // Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionElementListForIDAsync(int ProductCategoryCommissionElementID, string strDealerCode) {
            // This overload passes a null userState, so completion handlers cannot use UserState
            // to tell apart overlapping calls started through it.
            this.ProductCategoryCommissionElementListForIDAsync(ProductCategoryCommissionElementID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionElementListForIDAsync(int ProductCategoryCommissionElementID, string strDealerCode, object userState) {
            // The delegate is created only when the field is still null, so every later async call
            // of this operation on the same proxy reuses the same callback instead of allocating a
            // new one.
            if ((this.ProductCategoryCommissionElementListForIDOperationCompleted == null)) {
                // Binding the callback to this instance's private handler routes every completion
                // of this operation through one place, where it is converted into the typed event.
                this.ProductCategoryCommissionElementListForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionElementListForIDOperationCompleted);
            }
            // InvokeAsync returns at once, without waiting for the reply. When the call ends, the
            // callback is posted through the SynchronizationContext captured at this call, so in a
            // UI application the handler runs on the thread that started the request. userState is
            // carried through untouched and comes back in the event args.
            this.InvokeAsync("ProductCategoryCommissionElementListForID", new object[] {
                        ProductCategoryCommissionElementID,
                        strDealerCode}, this.ProductCategoryCommissionElementListForIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished async ProductCategoryCommissionElementListForID call on this
        /// proxy, whether the call succeeded, failed or was cancelled. arg is the
        /// InvokeCompletedEventArgs that InvokeAsync built for that call.
        /// </summary>
        private void OnProductCategoryCommissionElementListForIDOperationCompleted(object arg) {
            // With no subscribers, the completion is dropped, including any Error it carries.
            // Callers of the Async overloads therefore have to subscribe to the event before the
            // reply arrives if they want the result or the failure.
            if ((this.ProductCategoryCommissionElementListForIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the operation-specific
                // args. The ?.Invoke reads the event field again, so if the last handler is
                // removed after the null check, the call is skipped instead of throwing.
                this.ProductCategoryCommissionElementListForIDCompletedEvent?.Invoke(this, new ProductCategoryCommissionElementListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCategoryCommissionSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges goes as the first SOAP argument and is serialized into the request body,
            // so a DataSet with many rows makes the request correspondingly large. strDealerCode
            // follows it as the second wrapped element.
            object[] results = this.Invoke("ProductCategoryCommissionSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // This is the only operation here whose element 0 is unboxed to bool rather than cast
            // to DataSet, so callers get a plain success flag and no data back from the save.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Same null-userState shortcut as the list operations. The outcome arrives through
            // ProductCategoryCommissionSaveCompletedEvent, whose args carry the bool from the
            // reply.
            this.ProductCategoryCommissionSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback field is assigned only on the first async save through this proxy.
            // Later saves find it non-null and reuse it.
            if ((this.ProductCategoryCommissionSaveOperationCompleted == null)) {
                this.ProductCategoryCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionSaveOperationCompleted);
            }
            // The argument order, dsChanges then strDealerCode, mirrors the synchronous
            // ProductCategoryCommissionSave. Both arrays must stay in step with the declared
            // parameter order.
            this.InvokeAsync("ProductCategoryCommissionSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCategoryCommissionSaveOperationCompleted, userState);
        }
        
        private void OnProductCategoryCommissionSaveOperationCompleted(object arg) {
            // The completion of an async save is raised only to subscribers of
            // ProductCategoryCommissionSaveCompletedEvent. Without subscribers, a failed save is
            // not reported anywhere in this method.
            if ((this.ProductCategoryCommissionSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args are built from the same four values as every other handler here;
                // Results still holds the raw reply array from which the bool is taken.
                this.ProductCategoryCommissionSaveCompletedEvent?.Invoke(this, new ProductCategoryCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductCategoryCommissionRule", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProductCategoryCommissionRule(string strDealerCode) {
            // The array holds a single element, strDealerCode, which becomes the only child of the
            // wrapped request element named after ListProductCategoryCommissionRule in the wsMain
            // request namespace.
            object[] results = this.Invoke("ListProductCategoryCommissionRule", new object[] {
                        strDealerCode});
            // Element 0 is cast to DataSet; a null reply element reaches the caller as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProductCategoryCommissionRuleAsync(string strDealerCode) {
            // The null userState makes this a fire-and-forget start whose completion can only be
            // told apart from others by subscribing to the event.
            this.ListProductCategoryCommissionRuleAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListProductCategoryCommissionRuleAsync(string strDealerCode, object userState) {
            // Each operation keeps its own callback field, so the first
            // ListProductCategoryCommissionRule async call fills this one even if other
            // operations' fields are already set.
            if ((this.ListProductCategoryCommissionRuleOperationCompleted == null)) {
                this.ListProductCategoryCommissionRuleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductCategoryCommissionRuleOperationCompleted);
            }
            // The single-element array here must match the one-parameter signature of the
            // synchronous call.
            this.InvokeAsync("ListProductCategoryCommissionRule", new object[] {
                        strDealerCode}, this.ListProductCategoryCommissionRuleOperationCompleted, userState);
        }
        
        private void OnListProductCategoryCommissionRuleOperationCompleted(object arg) {
            // No handlers means the reply is discarded after the request has already completed on
            // the wire.
            if ((this.ListProductCategoryCommissionRuleCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListProductCategoryCommissionRuleCompletedEvent?.Invoke(this, new ListProductCategoryCommissionRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionDetailList(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode) {
            // For CountryID 1, SupplierID 2, ProductCategoryID 3, an EffectiveDate, bFuture true
            // and dealer code "D1", the array is {1, 2, 3, EffectiveDate, true, "D1"}. Swapping
            // two of the int entries would still compile and run, but each value would be sent
            // under the wrong parameter element.
            object[] results = this.Invoke("ProductCategoryCommissionDetailList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode});
            // The DataSet is whatever the service serialized for that country, supplier, category
            // and date. A null element passes through the cast unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionDetailListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode) {
            // The six values are forwarded in their declared order with userState set to null.
            this.ProductCategoryCommissionDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionDetailListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode, object userState) {
            // Lazy creation of the callback happens here, on the first async detail-list call
            // only.
            if ((this.ProductCategoryCommissionDetailListOperationCompleted == null)) {
                this.ProductCategoryCommissionDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionDetailListOperationCompleted);
            }
            // The six arguments are packed in the same order as in the synchronous
            // ProductCategoryCommissionDetailList. Reordering one array without the other would
            // make the two paths send different requests for the same call.
            this.InvokeAsync("ProductCategoryCommissionDetailList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode}, this.ProductCategoryCommissionDetailListOperationCompleted, userState);
        }
        
        private void OnProductCategoryCommissionDetailListOperationCompleted(object arg) {
            // The detail-list result reaches callers only through
            // ProductCategoryCommissionDetailListCompletedEvent. The check avoids building the
            // args object when nobody is listening.
            if ((this.ProductCategoryCommissionDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionDetailListCompletedEvent?.Invoke(this, new ProductCategoryCommissionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionListByProdu" +
            "ct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionListByProduct(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, int ProductID, bool bFuture, string strDealerCode) {
            // The leading arguments match ProductCategoryCommissionDetailList, but ProductID is
            // inserted after EffectiveDate and before bFuture. As a result, bFuture and
            // strDealerCode sit one position later than in that operation.
            object[] results = this.Invoke("ProductCategoryCommissionListByProduct", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        ProductID,
                        bFuture,
                        strDealerCode});
            // The returned DataSet, or null, is handed straight back to the caller with no further
            // processing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionListByProductAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, int ProductID, bool bFuture, string strDealerCode) {
            // Seven values are forwarded with a null userState, keeping ProductID in fifth place.
            this.ProductCategoryCommissionListByProductAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionListByProductAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, int ProductID, bool bFuture, string strDealerCode, object userState) {
            if ((this.ProductCategoryCommissionListByProductOperationCompleted == null)) {
                this.ProductCategoryCommissionListByProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionListByProductOperationCompleted);
            }
            // This array has to repeat the synchronous ordering, with ProductID between
            // EffectiveDate and bFuture.
            this.InvokeAsync("ProductCategoryCommissionListByProduct", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        ProductID,
                        bFuture,
                        strDealerCode}, this.ProductCategoryCommissionListByProductOperationCompleted, userState);
        }
        
        private void OnProductCategoryCommissionListByProductOperationCompleted(object arg) {
            // The same null check and typed-args dispatch as the other operations, here raising
            // ProductCategoryCommissionListByProductCompletedEvent.
            if ((this.ProductCategoryCommissionListByProductCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionListByProductCompletedEvent?.Invoke(this, new ProductCategoryCommissionListByProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermD" +
            "etailsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCashBackPaymentTermDetailsList(int CountryID, int ProductCategoryID, string strDealerCode) {
            // The three arguments are CountryID, ProductCategoryID and strDealerCode. No supplier
            // or date is sent for this operation.
            object[] results = this.Invoke("ProductCategoryCashBackPaymentTermDetailsList", new object[] {
                        CountryID,
                        ProductCategoryID,
                        strDealerCode});
            // Element 0 of the reply is cast to DataSet, so null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCashBackPaymentTermDetailsListAsync(int CountryID, int ProductCategoryID, string strDealerCode) {
            // The short form supplies a null userState to the four-argument overload.
            this.ProductCategoryCashBackPaymentTermDetailsListAsync(CountryID, ProductCategoryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCashBackPaymentTermDetailsListAsync(int CountryID, int ProductCategoryID, string strDealerCode, object userState) {
            if ((this.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted == null)) {
                this.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCashBackPaymentTermDetailsListOperationCompleted);
            }
            // The callback is guaranteed non-null at this point by the preceding check, so
            // InvokeAsync always receives a handler for this operation.
            this.InvokeAsync("ProductCategoryCashBackPaymentTermDetailsList", new object[] {
                        CountryID,
                        ProductCategoryID,
                        strDealerCode}, this.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted, userState);
        }
        
        private void OnProductCategoryCashBackPaymentTermDetailsListOperationCompleted(object arg) {
            // The payment-term list is raised through
            // ProductCategoryCashBackPaymentTermDetailsListCompletedEvent, and only when it has
            // subscribers.
            if ((this.ProductCategoryCashBackPaymentTermDetailsListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCashBackPaymentTermDetailsListCompletedEvent?.Invoke(this, new ProductCategoryCashBackPaymentTermDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassProductCategoryList(string strDealerCode) {
            // strDealerCode is the only argument, so the operation name string alone determines
            // which category data comes back.
            object[] results = this.Invoke("ProductClassProductCategoryList", new object[] {
                        strDealerCode});
            // A null reply element is returned as a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductClassProductCategoryListAsync(string strDealerCode) {
            this.ProductClassProductCategoryListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductClassProductCategoryListAsync(string strDealerCode, object userState) {
            // The field is set once per proxy, on the first async ProductClassProductCategoryList
            // call.
            if ((this.ProductClassProductCategoryListOperationCompleted == null)) {
                this.ProductClassProductCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassProductCategoryListOperationCompleted);
            }
            this.InvokeAsync("ProductClassProductCategoryList", new object[] {
                        strDealerCode}, this.ProductClassProductCategoryListOperationCompleted, userState);
        }
        
        private void OnProductClassProductCategoryListOperationCompleted(object arg) {
            // Completions with no subscribed handler are ignored, including errors.
            if ((this.ProductClassProductCategoryListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassProductCategoryListCompletedEvent?.Invoke(this, new ProductClassProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategoryListByN" +
            "etworkID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassProductCategoryListByNetworkID(int iNetworkID, string strDealerCode) {
            // ProductClassProductCategoryListByNetworkID and ProductClassListByNetworkID take
            // identical arguments (iNetworkID, strDealerCode). Only the name string decides which
            // operation runs, so copying one call into the other means changing that string as
            // well.
            object[] results = this.Invoke("ProductClassProductCategoryListByNetworkID", new object[] {
                        iNetworkID,
                        strDealerCode});
            // Element 0 is cast to DataSet, with null passed through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductClassProductCategoryListByNetworkIDAsync(int iNetworkID, string strDealerCode) {
            this.ProductClassProductCategoryListByNetworkIDAsync(iNetworkID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductClassProductCategoryListByNetworkIDAsync(int iNetworkID, string strDealerCode, object userState) {
            // This operation has its own callback field, separate from the one used by
            // ProductClassListByNetworkID.
            if ((this.ProductClassProductCategoryListByNetworkIDOperationCompleted == null)) {
                this.ProductClassProductCategoryListByNetworkIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassProductCategoryListByNetworkIDOperationCompleted);
            }
            this.InvokeAsync("ProductClassProductCategoryListByNetworkID", new object[] {
                        iNetworkID,
                        strDealerCode}, this.ProductClassProductCategoryListByNetworkIDOperationCompleted, userState);
        }
        
        private void OnProductClassProductCategoryListByNetworkIDOperationCompleted(object arg) {
            if ((this.ProductClassProductCategoryListByNetworkIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassProductCategoryListByNetworkIDCompletedEvent?.Invoke(this, new ProductClassProductCategoryListByNetworkIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassListByNetworkID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassListByNetworkID(int iNetworkID, string strDealerCode) {
            // Same two-element array as the ByNetworkID category list. Only
            // "ProductClassListByNetworkID" distinguishes the request.
            object[] results = this.Invoke("ProductClassListByNetworkID", new object[] {
                        iNetworkID,
                        strDealerCode});
            // The reply DataSet is returned as is, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductClassListByNetworkIDAsync(int iNetworkID, string strDealerCode) {
            this.ProductClassListByNetworkIDAsync(iNetworkID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductClassListByNetworkIDAsync(int iNetworkID, string strDealerCode, object userState) {
            // The callback is cached in the field on first use.
            if ((this.ProductClassListByNetworkIDOperationCompleted == null)) {
                this.ProductClassListByNetworkIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassListByNetworkIDOperationCompleted);
            }
            this.InvokeAsync("ProductClassListByNetworkID", new object[] {
                        iNetworkID,
                        strDealerCode}, this.ProductClassListByNetworkIDOperationCompleted, userState);
        }
        
        private void OnProductClassListByNetworkIDOperationCompleted(object arg) {
            // Completions are raised through ProductClassListByNetworkIDCompletedEvent only when
            // it has subscribers.
            if ((this.ProductClassListByNetworkIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassListByNetworkIDCompletedEvent?.Invoke(this, new ProductClassListByNetworkIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassProductCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // This save sends a DataSet of changes and, unlike ProductCategoryCommissionSave,
            // receives a DataSet back as element 0 rather than a bool.
            object[] results = this.Invoke("ProductClassProductCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Callers get a DataSet, or null, after the save, not a success flag.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductClassProductCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // The null userState is forwarded with dsChanges and strDealerCode.
            this.ProductClassProductCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductClassProductCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductClassProductCategorySaveOperationCompleted == null)) {
                this.ProductClassProductCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassProductCategorySaveOperationCompleted);
            }
            // The argument order matches the synchronous save: dsChanges first, strDealerCode
            // second.
            this.InvokeAsync("ProductClassProductCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductClassProductCategorySaveOperationCompleted, userState);
        }
        
        private void OnProductClassProductCategorySaveOperationCompleted(object arg) {
            // The completion, including the DataSet returned by the save, is passed on only
            // through ProductClassProductCategorySaveCompletedEvent.
            if ((this.ProductClassProductCategorySaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassProductCategorySaveCompletedEvent?.Invoke(this, new ProductClassProductCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProductCategoryListByProductClas" +
            "sID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetProductCategoryListByProductClassID(int iProductClassID, string strDealerCode) {
            // The arguments are iProductClassID then strDealerCode, in the declared order.
            object[] results = this.Invoke("GetProductCategoryListByProductClassID", new object[] {
                        iProductClassID,
                        strDealerCode});
            // Element 0 is cast to DataSet; null is returned unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetProductCategoryListByProductClassIDAsync(int iProductClassID, string strDealerCode) {
            this.GetProductCategoryListByProductClassIDAsync(iProductClassID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetProductCategoryListByProductClassIDAsync(int iProductClassID, string strDealerCode, object userState) {
            // The first async call of this operation on the proxy creates the cached callback.
            if ((this.GetProductCategoryListByProductClassIDOperationCompleted == null)) {
                this.GetProductCategoryListByProductClassIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetProductCategoryListByProductClassIDOperationCompleted);
            }
            this.InvokeAsync("GetProductCategoryListByProductClassID", new object[] {
                        iProductClassID,
                        strDealerCode}, this.GetProductCategoryListByProductClassIDOperationCompleted, userState);
        }
        
        private void OnGetProductCategoryListByProductClassIDOperationCompleted(object arg) {
            // From here on, the handlers test an event named ...Completed and call it directly
            // instead of through ?.Invoke. The null check and the call each read the field.
            if ((this.GetProductCategoryListByProductClassIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap Results, Error, Cancelled and UserState, as in the other
                // handlers.
                this.GetProductCategoryListByProductClassIDCompleted(this, new GetProductCategoryListByProductClassIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProductClassProductCategoryListB" +
            "yProductClassID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetProductClassProductCategoryListByProductClassID(int iProductClassID, int iNetworkID, string strDealerCode) {
            // Three arguments in the order iProductClassID, iNetworkID, strDealerCode. Compared
            // with GetProductCategoryListByProductClassID, the extra iNetworkID sits in the middle
            // position.
            object[] results = this.Invoke("GetProductClassProductCategoryListByProductClassID", new object[] {
                        iProductClassID,
                        iNetworkID,
                        strDealerCode});
            // The cast passes a null element through to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetProductClassProductCategoryListByProductClassIDAsync(int iProductClassID, int iNetworkID, string strDealerCode) {
            this.GetProductClassProductCategoryListByProductClassIDAsync(iProductClassID, iNetworkID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetProductClassProductCategoryListByProductClassIDAsync(int iProductClassID, int iNetworkID, string strDealerCode, object userState) {
            if ((this.GetProductClassProductCategoryListByProductClassIDOperationCompleted == null)) {
                this.GetProductClassProductCategoryListByProductClassIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetProductClassProductCategoryListByProductClassIDOperationCompleted);
            }
            // The three-element array must follow the same order as the synchronous call.
            this.InvokeAsync("GetProductClassProductCategoryListByProductClassID", new object[] {
                        iProductClassID,
                        iNetworkID,
                        strDealerCode}, this.GetProductClassProductCategoryListByProductClassIDOperationCompleted, userState);
        }
        
        private void OnGetProductClassProductCategoryListByProductClassIDOperationCompleted(object arg) {
            // The result is raised through
            // GetProductClassProductCategoryListByProductClassIDCompleted when that event has
            // handlers.
            if ((this.GetProductClassProductCategoryListByProductClassIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetProductClassProductCategoryListByProductClassIDCompleted(this, new GetProductClassProductCategoryListByProductClassIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BestDealReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BestDealReport(bool bFuture, int CountryID, System.DateTime SelectedDate, int NetworkID, int HandsetID, int TariffID, string strDealerCode) {
            // bFuture comes first here, whereas the commission list operations put it near the
            // end. The three int IDs NetworkID, HandsetID and TariffID share a type, so
            // misordering them compiles but asks for a different report.
            object[] results = this.Invoke("BestDealReport", new object[] {
                        bFuture,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        HandsetID,
                        TariffID,
                        strDealerCode});
            // Element 0 is cast to DataSet, with null passed through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void BestDealReportAsync(bool bFuture, int CountryID, System.DateTime SelectedDate, int NetworkID, int HandsetID, int TariffID, string strDealerCode) {
            // Seven values are forwarded with a null userState, keeping bFuture first.
            this.BestDealReportAsync(bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void BestDealReportAsync(bool bFuture, int CountryID, System.DateTime SelectedDate, int NetworkID, int HandsetID, int TariffID, string strDealerCode, object userState) {
            if ((this.BestDealReportOperationCompleted == null)) {
                this.BestDealReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBestDealReportOperationCompleted);
            }
            // This array repeats the synchronous order, starting with bFuture and ending with
            // strDealerCode.
            this.InvokeAsync("BestDealReport", new object[] {
                        bFuture,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        HandsetID,
                        TariffID,
                        strDealerCode}, this.BestDealReportOperationCompleted, userState);
        }
        
        private void OnBestDealReportOperationCompleted(object arg) {
            // BestDealReportCompleted is raised only when subscribed. Otherwise the report result
            // is discarded.
            if ((this.BestDealReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.BestDealReportCompleted(this, new BestDealReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffPriceForSynchronizing(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // Four arguments: ProductID, EffectiveDate, Latest, strDealerCode. The XML serializer
            // writes the DateTime according to its Kind, so Local, Utc and Unspecified values
            // produce different text on the wire.
            object[] results = this.Invoke("HandsetTariffPriceForSynchronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        Latest,
                        strDealerCode});
            // The DataSet, or null, is returned to the caller unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandsetTariffPriceForSynchronizingAsync(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            this.HandsetTariffPriceForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandsetTariffPriceForSynchronizingAsync(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
            // The callback field for this operation is filled on first use and reused afterwards.
            if ((this.HandsetTariffPriceForSynchronizingOperationCompleted == null)) {
                this.HandsetTariffPriceForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffPriceForSynchronizingOperationCompleted);
            }
            this.InvokeAsync("HandsetTariffPriceForSynchronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        Latest,
                        strDealerCode}, this.HandsetTariffPriceForSynchronizingOperationCompleted, userState);
        }
        
        private void OnHandsetTariffPriceForSynchronizingOperationCompleted(object arg) {
            // The completion is raised through HandsetTariffPriceForSynchronizingCompleted only
            // when it has subscribers.
            if ((this.HandsetTariffPriceForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffPriceForSynchronizingCompleted(this, new HandsetTariffPriceForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionForSynchroni" +
            "zing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffCommissionForSynchronizing(int ProductID, int SupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // Same arguments as HandsetTariffPriceForSynchronizing with SupplierID added in second
            // position, so EffectiveDate and Latest move one place later.
            object[] results = this.Invoke("HandsetTariffCommissionForSynchronizing", new object[] {
                        ProductID,
                        SupplierID,
                        EffectiveDate,
                        Latest,
                        strDealerCode});
            // A null reply element reaches the caller as a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandsetTariffCommissionForSynchronizingAsync(int ProductID, int SupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            this.HandsetTariffCommissionForSynchronizingAsync(ProductID, SupplierID, EffectiveDate, Latest, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandsetTariffCommissionForSynchronizingAsync(int ProductID, int SupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
            if ((this.HandsetTariffCommissionForSynchronizingOperationCompleted == null)) {
                this.HandsetTariffCommissionForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffCommissionForSynchronizingOperationCompleted);
            }
            // The five-element array keeps SupplierID second, matching the synchronous call.
            this.InvokeAsync("HandsetTariffCommissionForSynchronizing", new object[] {
                        ProductID,
                        SupplierID,
                        EffectiveDate,
                        Latest,
                        strDealerCode}, this.HandsetTariffCommissionForSynchronizingOperationCompleted, userState);
        }
        
        private void OnHandsetTariffCommissionForSynchronizingOperationCompleted(object arg) {
            // The result goes out through HandsetTariffCommissionForSynchronizingCompleted and is
            // dropped when that event has no handlers.
            if ((this.HandsetTariffCommissionForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffCommissionForSynchronizingCompleted(this, new HandsetTariffCommissionForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrix", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HansetTariffMetrix(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode) {
            // This is the longest argument list here: bFuture, ProductCategoryID, SupplierID,
            // CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode.
            // Five ints share a type, so any swap among them compiles and silently sends a
            // different combination.
            object[] results = this.Invoke("HansetTariffMetrix", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        strDealerCode});
            // As with the other list calls, element 0 is cast to DataSet and a null element
            // returns null.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
