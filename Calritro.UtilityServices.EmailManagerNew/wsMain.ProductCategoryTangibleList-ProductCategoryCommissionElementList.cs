/*
 * Client-side SOAP proxy methods that send product-category, reconciliation-type, cash-back
 * payment term and commission requests to a remote web service. Results come back as DataSets, a
 * bool or a byte array. Each operation has a blocking method that calls Invoke and casts the first
 * element of the returned array. It also has two Async overloads that call InvokeAsync and return
 * at once. On first async use, each operation builds a SendOrPostCallback field and keeps it for
 * later calls; its private handler wraps the InvokeCompletedEventArgs in an operation-specific
 * args object and raises that operation's completed event. Every operation forwards a
 * strDealerCode string along with its own arguments.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Blocking call whose SOAP action and request wrapper are both named
        /// ProductCategoryTangibleActiveList, while MessageName gives the method the name
        /// ProductCategoryTangibleList1. The reply is read from the
        /// ProductCategoryTangibleActiveListResult element as a DataSet. The calling thread waits
        /// for the HTTP response, and a SOAP fault from the service surfaces as an exception thrown
        /// out of Invoke.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleActiveList", RequestElementName="ProductCategoryTangibleActiveList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductCategoryTangibleActiveListResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductCategoryTangibleActiveListResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="ProductCategoryTangibleList1")]
        public System.Data.DataSet ProductCategoryTangibleList(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode, bool bActive) {
            // The name passed to Invoke is the MessageName from the attribute, not the C# method
            // name, and the async overload uses the same string. The array order must match the
            // signature because arguments are written positionally into the wrapper element:
            // SupplierID, CountryID, ProductCategoryID, strDealerCode, then bActive last.
            object[] results = this.Invoke("ProductCategoryTangibleList1", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode,
                        bActive});
            // Element 0 of the array Invoke returns holds the deserialized return value. A DataSet
            // cast passes a null through without throwing, so callers may receive null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Shorthand that starts the same call with a null userState. Calls started this way all
        /// report the same UserState, so handlers cannot tell them apart.
        /// </summary>
        public void ProductCategoryTangibleList1Async(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode, bool bActive) {
            // Delegates to the full overload, which creates the callback and starts the request.
            this.ProductCategoryTangibleList1Async(SupplierID, CountryID, ProductCategoryID, strDealerCode, bActive, null);
        }
        
        /// <summary>
        /// Returns at once, and the DataSet reaches the caller only through the
        /// ProductCategoryTangibleList1Completed event. userState is returned unchanged as the
        /// event's UserState and is the token that CancelAsync takes to cancel this pending call.
        /// </summary>
        public void ProductCategoryTangibleList1Async(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode, bool bActive, object userState) {
            // The callback is built only on the first async call and stored in the field, so every
            // later call reuses that one delegate.
            if ((this.ProductCategoryTangibleList1OperationCompleted == null)) {
                this.ProductCategoryTangibleList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryTangibleList1OperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking call, and hands
            // InvokeAsync the cached callback, which runs once the call succeeds, fails or is
            // cancelled.
            this.InvokeAsync("ProductCategoryTangibleList1", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode,
                        bActive}, this.ProductCategoryTangibleList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the untyped completion object from InvokeAsync into this operation's own event
        /// args.
        /// </summary>
        private void OnProductCategoryTangibleList1OperationCompleted(object arg) {
            // With no handler attached, nothing is built or raised, and the result and any error
            // of the call are discarded.
            if ((this.ProductCategoryTangibleList1Completed != null)) {
                // The callback argument is the InvokeCompletedEventArgs that InvokeAsync produces,
                // which carries Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four completion values are passed on in that order. Error holds any
                // transport or SOAP failure, and Cancelled reports whether CancelAsync stopped the
                // call.
                this.ProductCategoryTangibleList1Completed(this, new ProductCategoryTangibleList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call that sends only the dealer code. The attribute names no wrapper elements,
        /// so they default to ReconciliationTypeList and ReconciliationTypeListResponse, and the
        /// return value is read from ReconciliationTypeListResult.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationTypeList(string strDealerCode) {
            // The single-element array becomes the one child of the request wrapper.
            object[] results = this.Invoke("ReconciliationTypeList", new object[] {
                        strDealerCode});
            // A null result passes through the DataSet cast as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState for its completion.
        /// </summary>
        public void ReconciliationTypeListAsync(string strDealerCode) {
            this.ReconciliationTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, whose result is delivered by ReconciliationTypeListCompletedEvent.
        /// userState identifies the call for CancelAsync and comes back in the event args.
        /// </summary>
        public void ReconciliationTypeListAsync(string strDealerCode, object userState) {
            // The delegate is created on the first async call and reused afterwards.
            if ((this.ReconciliationTypeListOperationCompleted == null)) {
                this.ReconciliationTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationTypeListOperationCompleted);
            }
            // The dealer code is the only argument, and the cached callback receives the
            // completion.
            this.InvokeAsync("ReconciliationTypeList", new object[] {
                        strDealerCode}, this.ReconciliationTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the completion into ReconciliationTypeListCompletedEventArgs for subscribers.
        /// </summary>
        private void OnReconciliationTypeListOperationCompleted(object arg) {
            // The args object is built only when at least one handler is attached; otherwise the
            // outcome is dropped.
            if ((this.ReconciliationTypeListCompletedEvent != null)) {
                // InvokeAsync always passes an InvokeCompletedEventArgs, so this cast matches what
                // the callback receives.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers run in the context that InvokeAsync posts to, which is the starting
                // thread's synchronization context when it has one.
                this.ReconciliationTypeListCompletedEvent?.Invoke(this, new ReconciliationTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches the tangible category list as raw bytes. There is no bActive argument, unlike
        /// the DataSet form. Because the return is declared base64Binary, the response element
        /// carries base64 text that the XmlSerializer decodes into the array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductCategoryTangibleListByte(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode) {
            // The four arguments keep the order of the signature: SupplierID, CountryID,
            // ProductCategoryID, then strDealerCode.
            object[] results = this.Invoke("ProductCategoryTangibleListByte", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode});
            // The byte[] cast returns null unchanged if the deserialized value is null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the byte-array call with a null UserState.
        /// </summary>
        public void ProductCategoryTangibleListByteAsync(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode) {
            this.ProductCategoryTangibleListByteAsync(SupplierID, CountryID, ProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form. The decoded bytes are delivered by
        /// ProductCategoryTangibleListByteCompletedEvent, with userState passed back as the args'
        /// UserState.
        /// </summary>
        public void ProductCategoryTangibleListByteAsync(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode, object userState) {
            // A single callback delegate is created on first use and cached for later calls.
            if ((this.ProductCategoryTangibleListByteOperationCompleted == null)) {
                this.ProductCategoryTangibleListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryTangibleListByteOperationCompleted);
            }
            // Mirrors the blocking call's operation name and argument order.
            this.InvokeAsync("ProductCategoryTangibleListByte", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode}, this.ProductCategoryTangibleListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds ProductCategoryTangibleListByteCompletedEventArgs from the completion and raises
        /// the event.
        /// </summary>
        private void OnProductCategoryTangibleListByteOperationCompleted(object arg) {
            // With no subscriber, the completion and any error are discarded.
            if ((this.ProductCategoryTangibleListByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryTangibleListByteCompletedEvent?.Invoke(this, new ProductCategoryTangibleListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking request for the categories of one supplier, filtered by country and sent with
        /// the dealer code; the reply is a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryListForSupplier(int SupplierID, int CountryID, string strDealerCode) {
            // Arguments go in signature order: SupplierID, CountryID, strDealerCode.
            object[] results = this.Invoke("ProductCategoryListForSupplier", new object[] {
                        SupplierID,
                        CountryID,
                        strDealerCode});
            // Null results pass through the cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call without a user state.
        /// </summary>
        public void ProductCategoryListForSupplierAsync(int SupplierID, int CountryID, string strDealerCode) {
            this.ProductCategoryListForSupplierAsync(SupplierID, CountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, completing through ProductCategoryListForSupplierCompletedEvent;
        /// userState is the CancelAsync token for this call.
        /// </summary>
        public void ProductCategoryListForSupplierAsync(int SupplierID, int CountryID, string strDealerCode, object userState) {
            // The callback delegate is created on the first async call and cached.
            if ((this.ProductCategoryListForSupplierOperationCompleted == null)) {
                this.ProductCategoryListForSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryListForSupplierOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryListForSupplier", new object[] {
                        SupplierID,
                        CountryID,
                        strDealerCode}, this.ProductCategoryListForSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion in ProductCategoryListForSupplierCompletedEventArgs for
        /// subscribers, if any.
        /// </summary>
        private void OnProductCategoryListForSupplierOperationCompleted(object arg) {
            if ((this.ProductCategoryListForSupplierCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryListForSupplierCompletedEvent?.Invoke(this, new ProductCategoryListForSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking search. Active is sent as an int, not a bool, so any integer value reaches the
        /// service unchanged. With literal use, the XmlSerializer omits the Name element when Name
        /// is null rather than sending an empty string.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategorySearch(string Name, int DepartmentID, int Active, string strDealerCode) {
            // Order is Name, DepartmentID, Active, strDealerCode, matching the signature.
            object[] results = this.Invoke("ProductCategorySearch", new object[] {
                        Name,
                        DepartmentID,
                        Active,
                        strDealerCode});
            // Returns element 0 as a DataSet, or null if none was deserialized.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the search with a null UserState.
        /// </summary>
        public void ProductCategorySearchAsync(string Name, int DepartmentID, int Active, string strDealerCode) {
            this.ProductCategorySearchAsync(Name, DepartmentID, Active, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous search, reported by ProductCategorySearchCompletedEvent with userState as
        /// the call's token.
        /// </summary>
        public void ProductCategorySearchAsync(string Name, int DepartmentID, int Active, string strDealerCode, object userState) {
            // The callback is created once and reused by later searches.
            if ((this.ProductCategorySearchOperationCompleted == null)) {
                this.ProductCategorySearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategorySearchOperationCompleted);
            }
            this.InvokeAsync("ProductCategorySearch", new object[] {
                        Name,
                        DepartmentID,
                        Active,
                        strDealerCode}, this.ProductCategorySearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the search completion only when a handler is attached.
        /// </summary>
        private void OnProductCategorySearchOperationCompleted(object arg) {
            if ((this.ProductCategorySearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategorySearchCompletedEvent?.Invoke(this, new ProductCategorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet to the service and returns the bool it reports. The DataSet is
        /// serialized with its schema and as a diffgram, so each row's Added, Modified or Deleted
        /// state reaches the service with the data.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet goes first and the dealer code second, as in the signature.
            object[] results = this.Invoke("ProductCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // This is an unboxing cast, so results[0] must hold a bool; a null there throws
            // NullReferenceException instead of yielding false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Starts the save with a null UserState.
        /// </summary>
        public void ProductCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous save. The bool arrives through ProductCategorySaveCompletedEvent, and the
        /// dsChanges passed here is not updated by the call.
        /// </summary>
        public void ProductCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback is created on the first async save and reused afterwards.
            if ((this.ProductCategorySaveOperationCompleted == null)) {
                this.ProductCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategorySaveOperationCompleted);
            }
            this.InvokeAsync("ProductCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the save completion in its args type and raises the event if subscribed.
        /// </summary>
        private void OnProductCategorySaveOperationCompleted(object arg) {
            if ((this.ProductCategorySaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategorySaveCompletedEvent?.Invoke(this, new ProductCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same inputs as ProductCategorySave but returns a DataSet from the service
        /// instead of a bool. The passed-in DataSet is left as it was, and the returned DataSet is
        /// a separate instance deserialized from the response.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySaveAndReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategorySaveAndReturn(System.Data.DataSet dsChanges, string strDealerCode) {
            // Arguments are dsChanges, then strDealerCode.
            object[] results = this.Invoke("ProductCategorySaveAndReturn", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet may be null if the response held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategorySaveAndReturnAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductCategorySaveAndReturnAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form. The returned DataSet arrives through
        /// ProductCategorySaveAndReturnCompletedEvent, and userState is the call's token.
        /// </summary>
        public void ProductCategorySaveAndReturnAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The delegate is created on the first use and cached.
            if ((this.ProductCategorySaveAndReturnOperationCompleted == null)) {
                this.ProductCategorySaveAndReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategorySaveAndReturnOperationCompleted);
            }
            this.InvokeAsync("ProductCategorySaveAndReturn", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCategorySaveAndReturnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion only when a handler is attached.
        /// </summary>
        private void OnProductCategorySaveAndReturnOperationCompleted(object arg) {
            if ((this.ProductCategorySaveAndReturnCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategorySaveAndReturnCompletedEvent?.Invoke(this, new ProductCategorySaveAndReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking request for the cash-back payment terms of one category and country. Note the
        /// order, ProductCategoryID before CountryID, which differs from the supplier-first
        /// operations above.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCashBackPaymentTermList(int ProductCategoryID, int CountryID, string strDealerCode) {
            // Argument order matches the signature: ProductCategoryID, CountryID, strDealerCode.
            object[] results = this.Invoke("ProductCategoryCashBackPaymentTermList", new object[] {
                        ProductCategoryID,
                        CountryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCashBackPaymentTermListAsync(int ProductCategoryID, int CountryID, string strDealerCode) {
            this.ProductCategoryCashBackPaymentTermListAsync(ProductCategoryID, CountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, reported by ProductCategoryCashBackPaymentTermListCompletedEvent.
        /// </summary>
        public void ProductCategoryCashBackPaymentTermListAsync(int ProductCategoryID, int CountryID, string strDealerCode, object userState) {
            // The callback is created once and kept for later calls.
            if ((this.ProductCategoryCashBackPaymentTermListOperationCompleted == null)) {
                this.ProductCategoryCashBackPaymentTermListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCashBackPaymentTermListOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCashBackPaymentTermList", new object[] {
                        ProductCategoryID,
                        CountryID,
                        strDealerCode}, this.ProductCategoryCashBackPaymentTermListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the completion to subscribers, or drops it if none are attached.
        /// </summary>
        private void OnProductCategoryCashBackPaymentTermListOperationCompleted(object arg) {
            if ((this.ProductCategoryCashBackPaymentTermListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCashBackPaymentTermListCompletedEvent?.Invoke(this, new ProductCategoryCashBackPaymentTermListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends changed payment-term rows together with the category and country they belong to,
        /// and returns a DataSet rather than a bool. The DataSet travels with its schema and row
        /// states.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCashBackPaymentTermSave(System.Data.DataSet dsChanges, int ProductCategoryID, int CountryID, string strDealerCode) {
            // Order is dsChanges, ProductCategoryID, CountryID, strDealerCode; swapping the two
            // ints would still serialize, but with the values in the wrong elements.
            object[] results = this.Invoke("ProductCategoryCashBackPaymentTermSave", new object[] {
                        dsChanges,
                        ProductCategoryID,
                        CountryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the save with a null UserState.
        /// </summary>
        public void ProductCategoryCashBackPaymentTermSaveAsync(System.Data.DataSet dsChanges, int ProductCategoryID, int CountryID, string strDealerCode) {
            this.ProductCategoryCashBackPaymentTermSaveAsync(dsChanges, ProductCategoryID, CountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form whose DataSet reply arrives through
        /// ProductCategoryCashBackPaymentTermSaveCompletedEvent.
        /// </summary>
        public void ProductCategoryCashBackPaymentTermSaveAsync(System.Data.DataSet dsChanges, int ProductCategoryID, int CountryID, string strDealerCode, object userState) {
            // The callback is created on the first async save and reused.
            if ((this.ProductCategoryCashBackPaymentTermSaveOperationCompleted == null)) {
                this.ProductCategoryCashBackPaymentTermSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCashBackPaymentTermSaveOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCashBackPaymentTermSave", new object[] {
                        dsChanges,
                        ProductCategoryID,
                        CountryID,
                        strDealerCode}, this.ProductCategoryCashBackPaymentTermSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion and raises the event when subscribed.
        /// </summary>
        private void OnProductCategoryCashBackPaymentTermSaveOperationCompleted(object arg) {
            if ((this.ProductCategoryCashBackPaymentTermSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCashBackPaymentTermSaveCompletedEvent?.Invoke(this, new ProductCategoryCashBackPaymentTermSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The search, list and info commission operations below all take CountryID, SupplierID,
        /// ProductCategoryID, EffectiveDate and strDealerCode in this order. EffectiveDate is
        /// written as an xs:dateTime, and its DateTime Kind decides whether a time-zone offset is
        /// included.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionSearch(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            // CountryID comes before SupplierID here, the reverse of the tangible-list calls, so
            // the array must follow this signature exactly.
            object[] results = this.Invoke("ProductCategoryCommissionSearch", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode});
            // Null results pass through the cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the search with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionSearchAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            this.ProductCategoryCommissionSearchAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, completing through ProductCategoryCommissionSearchCompletedEvent.
        /// </summary>
        public void ProductCategoryCommissionSearchAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode, object userState) {
            // The delegate is created on the first async call only.
            if ((this.ProductCategoryCommissionSearchOperationCompleted == null)) {
                this.ProductCategoryCommissionSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionSearchOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionSearch", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode}, this.ProductCategoryCommissionSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completion only when a handler is attached.
        /// </summary>
        private void OnProductCategoryCommissionSearchOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionSearchCompletedEvent?.Invoke(this, new ProductCategoryCommissionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same arguments and order as the commission search, but a separate SOAP action, so the
        /// service may answer differently.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionList(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            // The five arguments are sent in signature order.
            object[] results = this.Invoke("ProductCategoryCommissionList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            this.ProductCategoryCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, delivering through ProductCategoryCommissionListCompletedEvent with
        /// userState as the token.
        /// </summary>
        public void ProductCategoryCommissionListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode, object userState) {
            // The callback is created once and cached.
            if ((this.ProductCategoryCommissionListOperationCompleted == null)) {
                this.ProductCategoryCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionListOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode}, this.ProductCategoryCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the completion to subscribers, if any.
        /// </summary>
        private void OnProductCategoryCommissionListOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionListCompletedEvent?.Invoke(this, new ProductCategoryCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A third operation with the same five arguments as the search and list calls, sent to its
        /// own SOAP action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionInfo(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            // Order: CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode.
            object[] results = this.Invoke("ProductCategoryCommissionInfo", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionInfoAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode) {
            this.ProductCategoryCommissionInfoAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, delivering through ProductCategoryCommissionInfoCompletedEvent.
        /// </summary>
        public void ProductCategoryCommissionInfoAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, string strDealerCode, object userState) {
            // The delegate is created on first use and reused.
            if ((this.ProductCategoryCommissionInfoOperationCompleted == null)) {
                this.ProductCategoryCommissionInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionInfoOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionInfo", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        strDealerCode}, this.ProductCategoryCommissionInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the info completion only when subscribed.
        /// </summary>
        private void OnProductCategoryCommissionInfoOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionInfoCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionInfoCompletedEvent?.Invoke(this, new ProductCategoryCommissionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes two dealer-code strings, SearchingDealerCode and strDealerCode, plus two bools.
        /// Each value fills the element named by its position, so the six must keep this order;
        /// FirstCommissionStructure and Latest are easy to swap unnoticed.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionForSynchronizing(int ProductCategoryID, string SearchingDealerCode, bool FirstCommissionStructure, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // Argument order: ProductCategoryID, SearchingDealerCode, FirstCommissionStructure,
            // EffectiveDate, Latest, strDealerCode.
            object[] results = this.Invoke("ProductCategoryCommissionForSynchronizing", new object[] {
                        ProductCategoryID,
                        SearchingDealerCode,
                        FirstCommissionStructure,
                        EffectiveDate,
                        Latest,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionForSynchronizingAsync(int ProductCategoryID, string SearchingDealerCode, bool FirstCommissionStructure, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            this.ProductCategoryCommissionForSynchronizingAsync(ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, completing through
        /// ProductCategoryCommissionForSynchronizingCompletedEvent.
        /// </summary>
        public void ProductCategoryCommissionForSynchronizingAsync(int ProductCategoryID, string SearchingDealerCode, bool FirstCommissionStructure, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
            // The callback is created once on the first async call.
            if ((this.ProductCategoryCommissionForSynchronizingOperationCompleted == null)) {
                this.ProductCategoryCommissionForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionForSynchronizingOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionForSynchronizing", new object[] {
                        ProductCategoryID,
                        SearchingDealerCode,
                        FirstCommissionStructure,
                        EffectiveDate,
                        Latest,
                        strDealerCode}, this.ProductCategoryCommissionForSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion and raises the event if any handler is attached.
        /// </summary>
        private void OnProductCategoryCommissionForSynchronizingOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionForSynchronizingCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionForSynchronizingCompletedEvent?.Invoke(this, new ProductCategoryCommissionForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking request for commissions by category alone, with no country, supplier or date
        /// filter sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionListForCategory", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionListForCategory(int ProductCategoryID, string strDealerCode) {
            // The category ID comes first, then the dealer code.
            object[] results = this.Invoke("ProductCategoryCommissionListForCategory", new object[] {
                        ProductCategoryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionListForCategoryAsync(int ProductCategoryID, string strDealerCode) {
            this.ProductCategoryCommissionListForCategoryAsync(ProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, reported by ProductCategoryCommissionListForCategoryCompletedEvent.
        /// </summary>
        public void ProductCategoryCommissionListForCategoryAsync(int ProductCategoryID, string strDealerCode, object userState) {
            if ((this.ProductCategoryCommissionListForCategoryOperationCompleted == null)) {
                this.ProductCategoryCommissionListForCategoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionListForCategoryOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionListForCategory", new object[] {
                        ProductCategoryID,
                        strDealerCode}, this.ProductCategoryCommissionListForCategoryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Drops the completion when nothing is subscribed.
        /// </summary>
        private void OnProductCategoryCommissionListForCategoryOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionListForCategoryCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionListForCategoryCompletedEvent?.Invoke(this, new ProductCategoryCommissionListForCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking request for the elements of a single commission, keyed by
        /// ProductCategoryCommissionID rather than by category.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionElementList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryCommissionElementList(int ProductCategoryCommissionID, string strDealerCode) {
            // The commission ID comes first, then the dealer code.
            object[] results = this.Invoke("ProductCategoryCommissionElementList", new object[] {
                        ProductCategoryCommissionID,
                        strDealerCode});
            // The DataSet cast passes a null result through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null UserState.
        /// </summary>
        public void ProductCategoryCommissionElementListAsync(int ProductCategoryCommissionID, string strDealerCode) {
            this.ProductCategoryCommissionElementListAsync(ProductCategoryCommissionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, delivering through ProductCategoryCommissionElementListCompletedEvent
        /// with userState as the CancelAsync token.
        /// </summary>
        public void ProductCategoryCommissionElementListAsync(int ProductCategoryCommissionID, string strDealerCode, object userState) {
            // The callback delegate is created on first use and reused afterwards.
            if ((this.ProductCategoryCommissionElementListOperationCompleted == null)) {
                this.ProductCategoryCommissionElementListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionElementListOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionElementList", new object[] {
                        ProductCategoryCommissionID,
                        strDealerCode}, this.ProductCategoryCommissionElementListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the completion into ProductCategoryCommissionElementListCompletedEventArgs and
        /// raises the event only when a handler is attached.
        /// </summary>
        private void OnProductCategoryCommissionElementListOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionElementListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionElementListCompletedEvent?.Invoke(this, new ProductCategoryCommissionElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
