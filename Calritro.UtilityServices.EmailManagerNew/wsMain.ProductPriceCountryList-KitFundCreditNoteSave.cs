/*
 * Client-side proxy operations for product pricing, cash-back, commission, sale-order price,
 * kit-fund and credit-note calls, each one forwarded as a SOAP request to the wsMain service
 * through SoapHttpClientProtocol. Every operation except KitFundCreditNoteSave comes as a blocking
 * method that calls Invoke, a pair of Async methods that call InvokeAsync, and a private
 * completion handler that repackages the raw InvokeCompletedEventArgs into that operation's own
 * Completed event. The Async path keeps one SendOrPostCallback field per operation, created on the
 * first asynchronous call and reused afterwards. strDealerCode is always the last argument, and
 * replies come back as a DataSet, an untyped object, or nothing.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCountryList(int ProductID, int PriceTypeID, string strDealerCode) {
            // Invoke binds this array to the method's parameters by position, so the order must
            // stay ProductID, PriceTypeID, strDealerCode. The binding is Wrapped and Literal, so
            // those parameter names also become the XML element names in the request, and renaming
            // a parameter changes what the server receives.
            object[] results = this.Invoke("ProductPriceCountryList", new object[] {
                        ProductID,
                        PriceTypeID,
                        strDealerCode});
            // Slot 0 of the result array holds the SOAP return value. The cast lets a null reply
            // through as null, and it throws InvalidCastException if the reply was not
            // deserialized as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountryListAsync(int ProductID, int PriceTypeID, string strDealerCode) {
            // Forwards a null userState, so a ProductPriceCountryListCompleted handler sees
            // UserState == null. Callers that run several lookups at once need the overload below
            // to tell the replies apart.
            this.ProductPriceCountryListAsync(ProductID, PriceTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountryListAsync(int ProductID, int PriceTypeID, string strDealerCode, object userState) {
            // The callback delegate is built only on the first asynchronous call on this proxy
            // instance; every later ProductPriceCountryList request reuses it.
            if ((this.ProductPriceCountryListOperationCompleted == null)) {
                // The delegate targets the private handler further down, which is the one place
                // where the raw reply is turned into the public event.
                this.ProductPriceCountryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountryListOperationCompleted);
            }
            // InvokeAsync returns at once. When the reply or a failure arrives, the stored
            // callback receives an InvokeCompletedEventArgs carrying Results, Error, Cancelled and
            // the userState given here, and the same userState is the key CancelAsync uses to
            // cancel this call.
            this.InvokeAsync("ProductPriceCountryList", new object[] {
                        ProductID,
                        PriceTypeID,
                        strDealerCode}, this.ProductPriceCountryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs as the SendOrPostCallback for ProductPriceCountryList. arg is the
        /// InvokeCompletedEventArgs that InvokeAsync hands to its callback, and the cast below
        /// depends on that.
        /// </summary>
        private void OnProductPriceCountryListOperationCompleted(object arg) {
            // With no handler attached, nothing is raised, and the outcome of the call, including
            // any Error, goes nowhere.
            if ((this.ProductPriceCountryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw results array goes into the operation-specific args type, and that type
                // is what exposes the DataSet to subscribers alongside the error, cancellation
                // flag and caller state.
                this.ProductPriceCountryListCompleted(this, new ProductPriceCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryListForSetup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCountryListForSetup(int ProductID, bool Latest, System.DateTime EffectiveDate, string strDealerCode) {
            // Here Latest comes before EffectiveDate, matching this signature.
            // ProductPriceCountryForSynchronizing uses the opposite order, and because binding is
            // positional, copying one array into the other would misalign a bool with a date.
            object[] results = this.Invoke("ProductPriceCountryListForSetup", new object[] {
                        ProductID,
                        Latest,
                        EffectiveDate,
                        strDealerCode});
            // A DataSet travels in the SOAP body as schema plus data, so the returned object
            // carries tables and columns as the server built them rather than a shape fixed on the
            // client.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountryListForSetupAsync(int ProductID, bool Latest, System.DateTime EffectiveDate, string strDealerCode) {
            // Example: ProductPriceCountryListForSetupAsync(7, true, date, code) forwards
            // userState null, so the Completed event arrives with UserState null.
            this.ProductPriceCountryListForSetupAsync(ProductID, Latest, EffectiveDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountryListForSetupAsync(int ProductID, bool Latest, System.DateTime EffectiveDate, string strDealerCode, object userState) {
            // The null check runs on every asynchronous call, but the allocation happens only once
            // per proxy instance.
            if ((this.ProductPriceCountryListForSetupOperationCompleted == null)) {
                // Storing the delegate makes OnProductPriceCountryListForSetupOperationCompleted
                // the single entry point for every asynchronous ProductPriceCountryListForSetup
                // reply.
                this.ProductPriceCountryListForSetupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountryListForSetupOperationCompleted);
            }
            // The argument order repeats the synchronous overload exactly, since both name the
            // same operation and are bound against the same parameter list.
            this.InvokeAsync("ProductPriceCountryListForSetup", new object[] {
                        ProductID,
                        Latest,
                        EffectiveDate,
                        strDealerCode}, this.ProductPriceCountryListForSetupOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked with the protocol's completion data once the ProductPriceCountryListForSetup
        /// request finishes, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnProductPriceCountryListForSetupOperationCompleted(object arg) {
            // The subscriber check stops a NullReferenceException when nobody listens for this
            // operation.
            if ((this.ProductPriceCountryListForSetupCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args from all four parts of the raw data, so subscribers read
                // Error or Cancelled before touching the result.
                this.ProductPriceCountryListForSetupCompleted(this, new ProductPriceCountryListForSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCountryForSynchronizing(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // EffectiveDate precedes Latest in this operation. Each array follows its own method's
            // parameter list, which is why the two similar pricing calls differ.
            object[] results = this.Invoke("ProductPriceCountryForSynchronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        Latest,
                        strDealerCode});
            // The same positional rule applies to the reply: only element 0 is read, as the
            // method's single return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountryForSynchronizingAsync(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // Overload without caller state. Its replies cannot be told apart from other
            // concurrent ProductPriceCountryForSynchronizing calls except by order of arrival.
            this.ProductPriceCountryForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountryForSynchronizingAsync(int ProductID, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
            // Lazy creation keeps one delegate per operation, so
            // ProductPriceCountryForSynchronizing replies never go to another operation's handler.
            if ((this.ProductPriceCountryForSynchronizingOperationCompleted == null)) {
                this.ProductPriceCountryForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountryForSynchronizingOperationCompleted);
            }
            // Starts the request without blocking. The SOAP action used is the one in the
            // attribute on the synchronous ProductPriceCountryForSynchronizing method, found
            // through the operation name given here.
            this.InvokeAsync("ProductPriceCountryForSynchronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        Latest,
                        strDealerCode}, this.ProductPriceCountryForSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductPriceCountryForSynchronizing; it only forwards data and
        /// performs no checks of its own.
        /// </summary>
        private void OnProductPriceCountryForSynchronizingOperationCompleted(object arg) {
            // Nothing is raised unless a handler is subscribed to
            // ProductPriceCountryForSynchronizingCompleted.
            if ((this.ProductPriceCountryForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The results array is handed over untouched, so the DataSet is extracted in the
                // args type, not here.
                this.ProductPriceCountryForSynchronizingCompleted(this, new ProductPriceCountryForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackForSyncronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCashBackForSyncronizing(int ProductID, System.DateTime EffectiveDate, string strDealerCode) {
            // This operation name must match the SOAP action attribute and the server's operation
            // character for character, including its spelling;
            // ProductPriceCountrySaveBySyncronizing follows the same rule.
            object[] results = this.Invoke("ProductCashBackForSyncronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        strDealerCode});
            // Returns whatever DataSet the server sends for the given product, date and dealer, or
            // null if the reply element is empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCashBackForSyncronizingAsync(int ProductID, System.DateTime EffectiveDate, string strDealerCode) {
            // Passes null as userState. Use the four-argument overload when several cash-back
            // lookups run at the same time.
            this.ProductCashBackForSyncronizingAsync(ProductID, EffectiveDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCashBackForSyncronizingAsync(int ProductID, System.DateTime EffectiveDate, string strDealerCode, object userState) {
            // Same lazy pattern: the first call creates the delegate and later calls only reuse
            // it.
            if ((this.ProductCashBackForSyncronizingOperationCompleted == null)) {
                this.ProductCashBackForSyncronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCashBackForSyncronizingOperationCompleted);
            }
            // ProductID, EffectiveDate, strDealerCode is the order the synchronous signature
            // declares, and positional binding requires it.
            this.InvokeAsync("ProductCashBackForSyncronizing", new object[] {
                        ProductID,
                        EffectiveDate,
                        strDealerCode}, this.ProductCashBackForSyncronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called through the stored SendOrPostCallback when a ProductCashBackForSyncronizing
        /// request ends.
        /// </summary>
        private void OnProductCashBackForSyncronizingOperationCompleted(object arg) {
            if ((this.ProductCashBackForSyncronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion data in
                // ProductCashBackForSyncronizingCompletedEventArgs and raises the event with this
                // proxy as sender.
                this.ProductCashBackForSyncronizingCompleted(this, new ProductCashBackForSyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCashBackList(int ProductID, string strDealerCode) {
            // Only two values go into the request here: the product and the dealer code, both
            // under their parameter names.
            object[] results = this.Invoke("ProductCashBackList", new object[] {
                        ProductID,
                        strDealerCode});
            // A null element in the reply becomes a null DataSet, so callers should check before
            // reading Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCashBackListAsync(int ProductID, string strDealerCode) {
            // Convenience overload that leaves UserState null in the later Completed event.
            this.ProductCashBackListAsync(ProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCashBackListAsync(int ProductID, string strDealerCode, object userState) {
            // The field is shared by every ProductCashBackListAsync call on this instance, so it
            // is set up only once.
            if ((this.ProductCashBackListOperationCompleted == null)) {
                this.ProductCashBackListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCashBackListOperationCompleted);
            }
            // Returns immediately; the result reaches callers only through
            // ProductCashBackListCompleted.
            this.InvokeAsync("ProductCashBackList", new object[] {
                        ProductID,
                        strDealerCode}, this.ProductCashBackListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for ProductCashBackList completions; the arg is the protocol's
        /// InvokeCompletedEventArgs.
        /// </summary>
        private void OnProductCashBackListOperationCompleted(object arg) {
            if ((this.ProductCashBackListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ProductCashBackListCompleted with the raw results, error, cancellation
                // flag and user state.
                this.ProductCashBackListCompleted(this, new ProductCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSetUpList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCashBackSetUpList(int iproductID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode) {
            // bIsFuture and iCheckExistance are sent as integers, as declared, and appear in the
            // request under exactly these names because of the Wrapped style. The array lists all
            // five values in signature order.
            object[] results = this.Invoke("ProductCashBackSetUpList", new object[] {
                        iproductID,
                        dtEffectiveDate,
                        bIsFuture,
                        iCheckExistance,
                        strDealerCode});
            // The DataSet reply is read from slot 0, like the other list operations.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCashBackSetUpListAsync(int iproductID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode) {
            // Example: ProductCashBackSetUpListAsync(3, date, 1, 0, code) becomes the
            // five-argument call below with userState null.
            this.ProductCashBackSetUpListAsync(iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCashBackSetUpListAsync(int iproductID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode, object userState) {
            // The callback for ProductCashBackSetUpList is created once and reused by every later
            // request.
            if ((this.ProductCashBackSetUpListOperationCompleted == null)) {
                this.ProductCashBackSetUpListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCashBackSetUpListOperationCompleted);
            }
            // The five values must keep the order of the synchronous method, because InvokeAsync
            // binds them by position.
            this.InvokeAsync("ProductCashBackSetUpList", new object[] {
                        iproductID,
                        dtEffectiveDate,
                        bIsFuture,
                        iCheckExistance,
                        strDealerCode}, this.ProductCashBackSetUpListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductCashBackSetUpList.
        /// </summary>
        private void OnProductCashBackSetUpListOperationCompleted(object arg) {
            // Without a subscriber, any error from this call is not reported anywhere.
            if ((this.ProductCashBackSetUpListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive all four parts of the raw completion data.
                this.ProductCashBackSetUpListCompleted(this, new ProductCashBackSetUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionCalculationForProductCommissi" +
            "on", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object CommissionCalculationForProductCommission(System.Data.DataSet dsChanges, string strDealerCode) {
            // The attribute writes this SOAP action as two joined literals, which the compiler
            // folds into one constant holding the full operation name. dsChanges is serialized
            // with its rows, so request size grows with the data the caller puts in it.
            object[] results = this.Invoke("CommissionCalculationForProductCommission", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is untyped, so the cast to object does nothing and callers must check the
            // runtime type of the value themselves.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionCalculationForProductCommissionAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards userState null to the full asynchronous overload.
            this.CommissionCalculationForProductCommissionAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionCalculationForProductCommissionAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy, one-time setup of the commission-calculation callback.
            if ((this.CommissionCalculationForProductCommissionOperationCompleted == null)) {
                this.CommissionCalculationForProductCommissionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionCalculationForProductCommissionOperationCompleted);
            }
            // The DataSet and dealer code are sent in the same order as the synchronous call.
            this.InvokeAsync("CommissionCalculationForProductCommission", new object[] {
                        dsChanges,
                        strDealerCode}, this.CommissionCalculationForProductCommissionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for CommissionCalculationForProductCommission completions.
        /// </summary>
        private void OnCommissionCalculationForProductCommissionOperationCompleted(object arg) {
            if ((this.CommissionCalculationForProductCommissionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the raw results, so the untyped reply reaches subscribers
                // through the args type.
                this.CommissionCalculationForProductCommissionCompleted(this, new CommissionCalculationForProductCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ProductPriceCountrySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The whole DataSet passed as dsChanges is serialized into the request, including
            // whatever row states it holds at the time of the call.
            object[] results = this.Invoke("ProductPriceCountrySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The untyped return value is passed straight back; a null reply returns null.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // With userState null, replies to concurrent saves can only be told apart by arrival
            // order.
            this.ProductPriceCountrySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback for ProductPriceCountrySave is created once and reused afterwards.
            if ((this.ProductPriceCountrySaveOperationCompleted == null)) {
                this.ProductPriceCountrySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountrySaveOperationCompleted);
            }
            // Non-blocking; completion is reported through ProductPriceCountrySaveCompleted.
            this.InvokeAsync("ProductPriceCountrySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductPriceCountrySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles the completion of an asynchronous ProductPriceCountrySave call.
        /// </summary>
        private void OnProductPriceCountrySaveOperationCompleted(object arg) {
            if ((this.ProductPriceCountrySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the raw results, error, cancellation flag and caller state.
                this.ProductPriceCountrySaveCompleted(this, new ProductPriceCountrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySaveEffectiveFromNow" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ProductPriceCountrySaveEffectiveFromNow(System.Data.DataSet dsChanges, string strDealerCode) {
            // Same two arguments as ProductPriceCountrySave, but sent under a different operation
            // name, so the server receives a separate request type.
            object[] results = this.Invoke("ProductPriceCountrySaveEffectiveFromNow", new object[] {
                        dsChanges,
                        strDealerCode});
            // The untyped reply is returned as is.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveEffectiveFromNowAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards null caller state to the full overload.
            this.ProductPriceCountrySaveEffectiveFromNowAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveEffectiveFromNowAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // One callback per operation means this save's replies are never mixed with those of
            // ProductPriceCountrySave.
            if ((this.ProductPriceCountrySaveEffectiveFromNowOperationCompleted == null)) {
                this.ProductPriceCountrySaveEffectiveFromNowOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountrySaveEffectiveFromNowOperationCompleted);
            }
            // The dataset and dealer code are sent in signature order.
            this.InvokeAsync("ProductPriceCountrySaveEffectiveFromNow", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductPriceCountrySaveEffectiveFromNowOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductPriceCountrySaveEffectiveFromNow.
        /// </summary>
        private void OnProductPriceCountrySaveEffectiveFromNowOperationCompleted(object arg) {
            if ((this.ProductPriceCountrySaveEffectiveFromNowCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The subscriber receives the operation-specific args built from the raw
                // completion data.
                this.ProductPriceCountrySaveEffectiveFromNowCompleted(this, new ProductPriceCountrySaveEffectiveFromNowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailPriceUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object SaleOrderDetailPriceUpdate(decimal SellingPrice, decimal TotalTax, decimal DiscountAmount, int SaleOrderDetailID, string strDealerCode) {
            // Decimals serialize as xsd:decimal, so SellingPrice, TotalTax and DiscountAmount keep
            // their exact values; 19.99m travels as 19.99 rather than as a rounded double.
            // SaleOrderDetailID comes after the three amounts.
            object[] results = this.Invoke("SaleOrderDetailPriceUpdate", new object[] {
                        SellingPrice,
                        TotalTax,
                        DiscountAmount,
                        SaleOrderDetailID,
                        strDealerCode});
            // The reply is untyped and is returned unchanged.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderDetailPriceUpdateAsync(decimal SellingPrice, decimal TotalTax, decimal DiscountAmount, int SaleOrderDetailID, string strDealerCode) {
            // Example: SaleOrderDetailPriceUpdateAsync(100m, 18m, 5m, 42, code) runs the
            // six-argument overload with userState null.
            this.SaleOrderDetailPriceUpdateAsync(SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderDetailPriceUpdateAsync(decimal SellingPrice, decimal TotalTax, decimal DiscountAmount, int SaleOrderDetailID, string strDealerCode, object userState) {
            // The delegate is allocated only on the first asynchronous price update.
            if ((this.SaleOrderDetailPriceUpdateOperationCompleted == null)) {
                this.SaleOrderDetailPriceUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailPriceUpdateOperationCompleted);
            }
            // The five values keep their signature order: three amounts, the detail id, then the
            // dealer code.
            this.InvokeAsync("SaleOrderDetailPriceUpdate", new object[] {
                        SellingPrice,
                        TotalTax,
                        DiscountAmount,
                        SaleOrderDetailID,
                        strDealerCode}, this.SaleOrderDetailPriceUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback reached when an asynchronous SaleOrderDetailPriceUpdate ends.
        /// </summary>
        private void OnSaleOrderDetailPriceUpdateOperationCompleted(object arg) {
            if ((this.SaleOrderDetailPriceUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderDetailPriceUpdateCompleted with all four parts of the raw
                // completion data.
                this.SaleOrderDetailPriceUpdateCompleted(this, new SaleOrderDetailPriceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySaveBySyncronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ProductPriceCountrySaveBySyncronizing(System.Data.DataSet dsChanges, string strDealerCode) {
            // Shares the dsChanges, strDealerCode shape of the other save operations, but only the
            // operation name decides which server routine runs.
            object[] results = this.Invoke("ProductPriceCountrySaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode});
            // The untyped reply is returned unchanged.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards null userState.
            this.ProductPriceCountrySaveBySyncronizingAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceCountrySaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback for this synchronizing save is set up once per proxy instance.
            if ((this.ProductPriceCountrySaveBySyncronizingOperationCompleted == null)) {
                this.ProductPriceCountrySaveBySyncronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCountrySaveBySyncronizingOperationCompleted);
            }
            // Starts the request and returns; the outcome arrives through
            // ProductPriceCountrySaveBySyncronizingCompleted.
            this.InvokeAsync("ProductPriceCountrySaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductPriceCountrySaveBySyncronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductPriceCountrySaveBySyncronizing.
        /// </summary>
        private void OnProductPriceCountrySaveBySyncronizingOperationCompleted(object arg) {
            if ((this.ProductPriceCountrySaveBySyncronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw results array and status.
                this.ProductPriceCountrySaveBySyncronizingCompleted(this, new ProductPriceCountrySaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ProductCashBackSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the cash-back changes and the dealer code under the ProductCashBackSave
            // operation.
            object[] results = this.Invoke("ProductCashBackSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The untyped reply is handed back without conversion.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCashBackSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards null userState.
            this.ProductCashBackSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCashBackSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy one-time creation of the cash-back save callback.
            if ((this.ProductCashBackSaveOperationCompleted == null)) {
                this.ProductCashBackSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCashBackSaveOperationCompleted);
            }
            // The DataSet goes first, then the dealer code, as the synchronous signature declares.
            this.InvokeAsync("ProductCashBackSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCashBackSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when an asynchronous ProductCashBackSave ends.
        /// </summary>
        private void OnProductCashBackSaveOperationCompleted(object arg) {
            if ((this.ProductCashBackSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive ProductCashBackSaveCompletedEventArgs built from the raw
                // completion data.
                this.ProductCashBackSaveCompleted(this, new ProductCashBackSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductKitFundList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductKitFundList(int ProductID, string strDealerCode) {
            // Requests the kit-fund rows for one product and dealer.
            object[] results = this.Invoke("ProductKitFundList", new object[] {
                        ProductID,
                        strDealerCode});
            // A DataSet reply is read from slot 0; null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductKitFundListAsync(int ProductID, string strDealerCode) {
            // Forwards null userState.
            this.ProductKitFundListAsync(ProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductKitFundListAsync(int ProductID, string strDealerCode, object userState) {
            // The callback for ProductKitFundList is created on first use.
            if ((this.ProductKitFundListOperationCompleted == null)) {
                this.ProductKitFundListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductKitFundListOperationCompleted);
            }
            // Non-blocking; the result arrives through ProductKitFundListCompleted.
            this.InvokeAsync("ProductKitFundList", new object[] {
                        ProductID,
                        strDealerCode}, this.ProductKitFundListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductKitFundList.
        /// </summary>
        private void OnProductKitFundListOperationCompleted(object arg) {
            if ((this.ProductKitFundListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args that expose the returned DataSet to subscribers.
                this.ProductKitFundListCompleted(this, new ProductKitFundListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductKitFundSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void ProductKitFundSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The result array is ignored because this operation returns nothing; a server fault
            // still surfaces as an exception thrown by Invoke.
            this.Invoke("ProductKitFundSave", new object[] {
                        dsChanges,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void ProductKitFundSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards null userState.
            this.ProductKitFundSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductKitFundSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback for ProductKitFundSave is created once and reused.
            if ((this.ProductKitFundSaveOperationCompleted == null)) {
                this.ProductKitFundSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductKitFundSaveOperationCompleted);
            }
            // Starts the save without waiting; success or failure shows up only in
            // ProductKitFundSaveCompleted.
            this.InvokeAsync("ProductKitFundSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductKitFundSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ProductKitFundSave, the one operation here that returns no
        /// value.
        /// </summary>
        private void OnProductKitFundSaveOperationCompleted(object arg) {
            if ((this.ProductKitFundSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // With no result to expose, the plain AsyncCompletedEventArgs is used and
                // invokeArgs.Results is left out; subscribers see only Error, Cancelled and
                // UserState.
                this.ProductKitFundSaveCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerKitFundSummary", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerKitFundSummary(int iCustomerID, int iSaleOrderID, string strDealerCode) {
            // The customer, sale order and dealer code are sent in that order.
            object[] results = this.Invoke("CustomerKitFundSummary", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        strDealerCode});
            // Returns the summary DataSet from slot 0, or null for an empty reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerKitFundSummaryAsync(int iCustomerID, int iSaleOrderID, string strDealerCode) {
            // Forwards null userState.
            this.CustomerKitFundSummaryAsync(iCustomerID, iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerKitFundSummaryAsync(int iCustomerID, int iSaleOrderID, string strDealerCode, object userState) {
            // Lazy one-time setup of the summary callback.
            if ((this.CustomerKitFundSummaryOperationCompleted == null)) {
                this.CustomerKitFundSummaryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerKitFundSummaryOperationCompleted);
            }
            // The three values follow the synchronous signature.
            this.InvokeAsync("CustomerKitFundSummary", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        strDealerCode}, this.CustomerKitFundSummaryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CustomerKitFundSummary.
        /// </summary>
        private void OnCustomerKitFundSummaryOperationCompleted(object arg) {
            if ((this.CustomerKitFundSummaryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CustomerKitFundSummaryCompleted with the raw completion data wrapped in
                // its typed args.
                this.CustomerKitFundSummaryCompleted(this, new CustomerKitFundSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerKitFundStatement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerKitFundStatement(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode) {
            // Both ends of the range are sent as xsd:dateTime with whatever time of day the caller
            // set; the client does not check that dtFromDate precedes dtToDate.
            object[] results = this.Invoke("CustomerKitFundStatement", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode});
            // The statement comes back as a DataSet from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerKitFundStatementAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode) {
            // Forwards null userState.
            this.CustomerKitFundStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerKitFundStatementAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode, object userState) {
            // The statement callback is created on the first asynchronous request.
            if ((this.CustomerKitFundStatementOperationCompleted == null)) {
                this.CustomerKitFundStatementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerKitFundStatementOperationCompleted);
            }
            // The four values keep the order customer, from date, to date, dealer code.
            this.InvokeAsync("CustomerKitFundStatement", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode}, this.CustomerKitFundStatementOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CustomerKitFundStatement.
        /// </summary>
        private void OnCustomerKitFundStatementOperationCompleted(object arg) {
            if ((this.CustomerKitFundStatementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw results and status to subscribers through
                // CustomerKitFundStatementCompletedEventArgs.
                this.CustomerKitFundStatementCompleted(this, new CustomerKitFundStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/KitFundCreditNoteSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet KitFundCreditNoteSave(System.Data.DataSet dsKitFundCreditNote, string strDealerCode) {
            // This blocking call holds the calling thread until the reply or a fault arrives.
            // dsKitFundCreditNote is serialized into the request, and the reply is deserialized
            // into a new DataSet, not written back into the one passed in.
            object[] results = this.Invoke("KitFundCreditNoteSave", new object[] {
                        dsKitFundCreditNote,
                        strDealerCode});
            // The DataSet the server returns is read from slot 0 and handed back to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
