/*
 * Client stubs that call the operations of a remote SOAP service over HTTP, sending a dealer code
 * with other arguments and reading back a DataSet, a bool, a string or an untyped object. Most
 * operations come in three forms: a blocking method that calls the base class Invoke and casts the
 * first result, an Async overload that passes a null user state, and an Async method that starts
 * InvokeAsync with a lazily cached SendOrPostCallback. When an asynchronous call ends, that
 * callback gets an InvokeCompletedEventArgs and, if a handler is attached, raises the matching
 * completed event with a typed args object built from the results, error, cancellation flag and
 * user state. The base class finds each operation by the name string passed to Invoke or
 * InvokeAsync, so that string must equal a method name on this class that carries
 * SoapDocumentMethodAttribute.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public void AccountIntegrationSupplierReturnDetailListAsync(string strDealerCode, object userState) {
            // The callback delegate is created only on the first asynchronous call and kept in the
            // field, so every later call reuses the same instance instead of allocating a new one.
            if ((this.AccountIntegrationSupplierReturnDetailListOperationCompleted == null)) {
                this.AccountIntegrationSupplierReturnDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationSupplierReturnDetailListOperationCompleted);
            }
            // InvokeAsync returns at once and the reply is handled later by the cached callback.
            // The base class posts that callback to the synchronization context captured when the
            // call starts, so handlers attached from a UI thread run on that thread. The name must
            // match a method on this class with the SOAP attribute, because that method's
            // parameter list decides how the one-element array is written into the request.
            this.InvokeAsync("AccountIntegrationSupplierReturnDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationSupplierReturnDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each call started above, whether it succeeded, failed or was cancelled.
        /// The base class passes an InvokeCompletedEventArgs as arg, so the cast below does not
        /// test the type first.
        /// </summary>
        private void OnAccountIntegrationSupplierReturnDetailListOperationCompleted(object arg) {
            // With no handler attached, the outcome of the call is dropped and no event-args
            // object is built.
            if ((this.AccountIntegrationSupplierReturnDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The ?. operator reads the delegate once, so a handler removed between the check
                // above and this line causes no NullReferenceException. Results, Error, Cancelled
                // and UserState are passed on unchanged. A failed call still reaches this point,
                // so handlers must check Error and Cancelled before they use the results.
                this.AccountIntegrationSupplierReturnDetailListCompletedEvent?.Invoke(this, new AccountIntegrationSupplierReturnDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPostPostSupplierReturnUpd" +
            "ate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object AccountIntegrationPostPostSupplierReturnUpdate(string strDealerCode, System.Data.DataSet dsPostSupplierReturnDataSet) {
            // Invoke blocks the calling thread until the HTTP response arrives. Array slot i is
            // written under the name of parameter i of this method, so the order here must follow
            // the signature. A SOAP fault returned by the server surfaces here as an exception,
            // not as a return value.
            object[] results = this.Invoke("AccountIntegrationPostPostSupplierReturnUpdate", new object[] {
                        strDealerCode,
                        dsPostSupplierReturnDataSet});
            // The declared return type is object, so results[0] is whatever the XML deserializer
            // produced for the response element and may be null. Callers have to test its runtime
            // type themselves before using it.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationPostPostSupplierReturnUpdateAsync(string strDealerCode, System.Data.DataSet dsPostSupplierReturnDataSet) {
            // A null user state means handlers of the completed event cannot use UserState to tell
            // this call apart from other pending calls of the same operation.
            this.AccountIntegrationPostPostSupplierReturnUpdateAsync(strDealerCode, dsPostSupplierReturnDataSet, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationPostPostSupplierReturnUpdateAsync(string strDealerCode, System.Data.DataSet dsPostSupplierReturnDataSet, object userState) {
            // Same lazy caching as the other operations: the first asynchronous update creates the
            // delegate and later ones reuse it.
            if ((this.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted == null)) {
                this.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationPostPostSupplierReturnUpdateOperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking method, so both
            // forms share one SOAP action and one request layout. The dealer code goes in slot 0
            // and the DataSet in slot 1.
            this.InvokeAsync("AccountIntegrationPostPostSupplierReturnUpdate", new object[] {
                        strDealerCode,
                        dsPostSupplierReturnDataSet}, this.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous update. It has the same shape as the handler
        /// above but builds its own args type, so the handler gets the untyped result of this
        /// operation.
        /// </summary>
        private void OnAccountIntegrationPostPostSupplierReturnUpdateOperationCompleted(object arg) {
            if ((this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent != null)) {
                // The cast relies on the base class always handing this callback an
                // InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Nothing here catches handler exceptions, so an exception thrown by a subscriber
                // propagates out of this callback on the posting thread.
                this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent?.Invoke(this, new AccountIntegrationPostPostSupplierReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationSelfBillDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationSelfBillDetailList(string strDealerCode) {
            // One argument, the dealer code, is written as the only child of the wrapped request
            // element.
            object[] results = this.Invoke("AccountIntegrationSelfBillDetailList", new object[] {
                        strDealerCode});
            // A reference cast: if the response carries no DataSet, results[0] is null and the
            // method returns null rather than throwing, so callers should check before reading
            // Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationSelfBillDetailListAsync(string strDealerCode) {
            // Passes null as the user state, which leaves UserState empty in the completed event.
            this.AccountIntegrationSelfBillDetailListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationSelfBillDetailListAsync(string strDealerCode, object userState) {
            // The callback field for this operation is separate from those of the other
            // operations, so each completed event is raised only for calls of its own operation.
            if ((this.AccountIntegrationSelfBillDetailListOperationCompleted == null)) {
                this.AccountIntegrationSelfBillDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationSelfBillDetailListOperationCompleted);
            }
            // Starts the request without blocking. The result reaches callers only through the
            // completed event raised by the handler below.
            this.InvokeAsync("AccountIntegrationSelfBillDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationSelfBillDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds the typed args only when at least one handler is attached, then raises the event
        /// with this proxy as sender.
        /// </summary>
        private void OnAccountIntegrationSelfBillDetailListOperationCompleted(object arg) {
            if ((this.AccountIntegrationSelfBillDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState comes back as the same object passed to the Async call, which lets a
                // handler match concurrent requests to their replies.
                this.AccountIntegrationSelfBillDetailListCompletedEvent?.Invoke(this, new AccountIntegrationSelfBillDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationSelfBillUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccountIntegrationSelfBillUpdate(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            // Sends the dealer code and the DataSet in declared order. The parameter name
            // dsdsAccountIntegration also becomes the XML element name in the request, so renaming
            // the parameter changes what the server receives.
            object[] results = this.Invoke("AccountIntegrationSelfBillUpdate", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration});
            // Unboxes the first result to bool. For example, if the service answers true,
            // results[0] holds a boxed true and the method returns true.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationSelfBillUpdateAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            // Forwards to the three-argument overload with a null user state.
            this.AccountIntegrationSelfBillUpdateAsync(strDealerCode, dsdsAccountIntegration, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationSelfBillUpdateAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration, object userState) {
            // Lazily creates the callback for this operation the first time an asynchronous call
            // is made.
            if ((this.AccountIntegrationSelfBillUpdateOperationCompleted == null)) {
                this.AccountIntegrationSelfBillUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationSelfBillUpdateOperationCompleted);
            }
            // Arguments are placed in the same order as in the blocking method. Swapping them
            // would send a DataSet under the dealer-code element name.
            this.InvokeAsync("AccountIntegrationSelfBillUpdate", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration}, this.AccountIntegrationSelfBillUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completed event for the asynchronous update once the base class signals that
        /// the call has ended.
        /// </summary>
        private void OnAccountIntegrationSelfBillUpdateOperationCompleted(object arg) {
            if ((this.AccountIntegrationSelfBillUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool result is not read here. The args object only carries Results, and the
                // handler decides what to do with them after checking Error.
                this.AccountIntegrationSelfBillUpdateCompletedEvent?.Invoke(this, new AccountIntegrationSelfBillUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPaymentDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationPaymentDetailList(string strDealerCode) {
            // Blocking request with the dealer code as its single argument.
            object[] results = this.Invoke("AccountIntegrationPaymentDetailList", new object[] {
                        strDealerCode});
            // Returns null rather than throwing when the response holds no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationPaymentDetailListAsync(string strDealerCode) {
            // Convenience overload that supplies a null user state.
            this.AccountIntegrationPaymentDetailListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationPaymentDetailListAsync(string strDealerCode, object userState) {
            // The delegate is created once per proxy instance and then reused for every
            // asynchronous call of this operation.
            if ((this.AccountIntegrationPaymentDetailListOperationCompleted == null)) {
                this.AccountIntegrationPaymentDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationPaymentDetailListOperationCompleted);
            }
            // Starts the request and returns immediately. Completion arrives through the handler
            // below on the captured synchronization context.
            this.InvokeAsync("AccountIntegrationPaymentDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationPaymentDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the raw completion data into the typed args for this operation and raises its
        /// event, but only when a subscriber exists.
        /// </summary>
        private void OnAccountIntegrationPaymentDetailListOperationCompleted(object arg) {
            if ((this.AccountIntegrationPaymentDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationPaymentDetailListCompletedEvent?.Invoke(this, new AccountIntegrationPaymentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPaymentUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccountIntegrationPaymentUpdate(string strDealerCode, System.Data.DataSet dsAccountIntegration) {
            // Both arguments are sent in signature order: dealer code first, then the DataSet.
            object[] results = this.Invoke("AccountIntegrationPaymentUpdate", new object[] {
                        strDealerCode,
                        dsAccountIntegration});
            // The unboxing cast matches the declared bool return type of this operation.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationPaymentUpdateAsync(string strDealerCode, System.Data.DataSet dsAccountIntegration) {
            // Uses a null user state, so concurrent calls cannot be told apart by UserState.
            this.AccountIntegrationPaymentUpdateAsync(strDealerCode, dsAccountIntegration, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationPaymentUpdateAsync(string strDealerCode, System.Data.DataSet dsAccountIntegration, object userState) {
            // Same create-once callback caching as the other operations.
            if ((this.AccountIntegrationPaymentUpdateOperationCompleted == null)) {
                this.AccountIntegrationPaymentUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationPaymentUpdateOperationCompleted);
            }
            // Asynchronous form of the update. It writes the same request layout as the blocking
            // method.
            this.InvokeAsync("AccountIntegrationPaymentUpdate", new object[] {
                        strDealerCode,
                        dsAccountIntegration}, this.AccountIntegrationPaymentUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler that forwards the outcome to subscribers of this operation's event.
        /// </summary>
        private void OnAccountIntegrationPaymentUpdateOperationCompleted(object arg) {
            if ((this.AccountIntegrationPaymentUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationPaymentUpdateCompletedEvent?.Invoke(this, new AccountIntegrationPaymentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationGRNDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationGRNDetailList(string strDealerCode) {
            // Blocking call with only the dealer code as input.
            object[] results = this.Invoke("AccountIntegrationGRNDetailList", new object[] {
                        strDealerCode});
            // The cast yields null rather than an exception when the response carries no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationGRNDetailListAsync(string strDealerCode) {
            // Delegates to the overload that takes a user state, passing null.
            this.AccountIntegrationGRNDetailListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationGRNDetailListAsync(string strDealerCode, object userState) {
            // Builds the callback delegate on the first asynchronous call only.
            if ((this.AccountIntegrationGRNDetailListOperationCompleted == null)) {
                this.AccountIntegrationGRNDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationGRNDetailListOperationCompleted);
            }
            // Starts the request. Its outcome is delivered only through the completed event.
            this.InvokeAsync("AccountIntegrationGRNDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationGRNDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completed event only when a handler is attached. Otherwise the reply is
        /// discarded.
        /// </summary>
        private void OnAccountIntegrationGRNDetailListOperationCompleted(object arg) {
            if ((this.AccountIntegrationGRNDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationGRNDetailListCompletedEvent?.Invoke(this, new AccountIntegrationGRNDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationGRNUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccountIntegrationGRNUpdate(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            // The DataSet is sent as the second child of the wrapped request element, after the
            // dealer code.
            object[] results = this.Invoke("AccountIntegrationGRNUpdate", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration});
            // For example, a reply of false is unboxed and returned as false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationGRNUpdateAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            // Forwards with a null user state.
            this.AccountIntegrationGRNUpdateAsync(strDealerCode, dsdsAccountIntegration, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationGRNUpdateAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration, object userState) {
            // Lazily caches the callback, as every asynchronous method in this class does.
            if ((this.AccountIntegrationGRNUpdateOperationCompleted == null)) {
                this.AccountIntegrationGRNUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationGRNUpdateOperationCompleted);
            }
            // Argument order matches the blocking update so both forms produce the same request.
            this.InvokeAsync("AccountIntegrationGRNUpdate", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration}, this.AccountIntegrationGRNUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data in this operation's args type and raises its event.
        /// </summary>
        private void OnAccountIntegrationGRNUpdateOperationCompleted(object arg) {
            if ((this.AccountIntegrationGRNUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationGRNUpdateCompletedEvent?.Invoke(this, new AccountIntegrationGRNUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvalidTransactions", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationInvalidTransactions(string strDealerCode, int iInvalid) {
            // Sends a string and an int. For a call with "D1" and 1, the array is {"D1", 1}, with
            // the int boxed, and the request carries two elements named after the parameters.
            object[] results = this.Invoke("AccountIntegrationInvalidTransactions", new object[] {
                        strDealerCode,
                        iInvalid});
            // The cast returns null when the response holds no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccountIntegrationInvalidTransactionsAsync(string strDealerCode, int iInvalid) {
            // Supplies a null user state to the full overload.
            this.AccountIntegrationInvalidTransactionsAsync(strDealerCode, iInvalid, null);
        }
        
        /// <remarks/>
        public void AccountIntegrationInvalidTransactionsAsync(string strDealerCode, int iInvalid, object userState) {
            // The callback is built once and reused for later calls of this operation.
            if ((this.AccountIntegrationInvalidTransactionsOperationCompleted == null)) {
                this.AccountIntegrationInvalidTransactionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationInvalidTransactionsOperationCompleted);
            }
            // The int is boxed into the array just as in the blocking form, so the request layouts
            // of both forms are identical.
            this.InvokeAsync("AccountIntegrationInvalidTransactions", new object[] {
                        strDealerCode,
                        iInvalid}, this.AccountIntegrationInvalidTransactionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises this operation's completed event with the typed args when a subscriber exists.
        /// </summary>
        private void OnAccountIntegrationInvalidTransactionsOperationCompleted(object arg) {
            if ((this.AccountIntegrationInvalidTransactionsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationInvalidTransactionsCompletedEvent?.Invoke(this, new AccountIntegrationInvalidTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPayment", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderPayment(System.DateTime dtDateFrom, System.DateTime dtDateTo, bool bSaleOrderPayment, bool bAllowSeenonSalesCommission, string strDealerCode, int intSalesOrderID) {
            // Six values go out in signature order: two DateTimes, two bools, the dealer code and
            // an int. XmlSerializer writes a DateTime according to its Kind, so local, UTC and
            // unspecified values of the same clock time appear differently in the request.
            object[] results = this.Invoke("SaleOrderPayment", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        bSaleOrderPayment,
                        bAllowSeenonSalesCommission,
                        strDealerCode,
                        intSalesOrderID});
            // Returns the first result as a DataSet, or null if the response had none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderPaymentAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, bool bSaleOrderPayment, bool bAllowSeenonSalesCommission, string strDealerCode, int intSalesOrderID) {
            // Forwards all six arguments unchanged and adds a null user state.
            this.SaleOrderPaymentAsync(dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID, null);
        }
        
        /// <remarks/>
        public void SaleOrderPaymentAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, bool bSaleOrderPayment, bool bAllowSeenonSalesCommission, string strDealerCode, int intSalesOrderID, object userState) {
            // The callback field is filled only on the first asynchronous call.
            if ((this.SaleOrderPaymentOperationCompleted == null)) {
                this.SaleOrderPaymentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderPaymentOperationCompleted);
            }
            // The argument order must stay identical to the blocking method. Slot i is written
            // under the name of parameter i of the method named by the string.
            this.InvokeAsync("SaleOrderPayment", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        bSaleOrderPayment,
                        bAllowSeenonSalesCommission,
                        strDealerCode,
                        intSalesOrderID}, this.SaleOrderPaymentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completed event for this operation when the asynchronous call ends, carrying
        /// the error and cancellation state as well.
        /// </summary>
        private void OnSaleOrderPaymentOperationCompleted(object arg) {
            if ((this.SaleOrderPaymentCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderPaymentCompletedEvent?.Invoke(this, new SaleOrderPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateDistributerEmplayee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string ValidateDistributerEmplayee(string strDealerCode, string strLoginName, string strPassword) {
            // Sends three strings in order: dealer code, login name and password. Swapping two of
            // them compiles but writes each value under another element name.
            object[] results = this.Invoke("ValidateDistributerEmplayee", new object[] {
                        strDealerCode,
                        strLoginName,
                        strPassword});
            // Returns the first result as a string, which is null if the response element is
            // absent.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void ValidateDistributerEmplayeeAsync(string strDealerCode, string strLoginName, string strPassword) {
            // Passes a null user state to the four-argument overload.
            this.ValidateDistributerEmplayeeAsync(strDealerCode, strLoginName, strPassword, null);
        }
        
        /// <remarks/>
        public void ValidateDistributerEmplayeeAsync(string strDealerCode, string strLoginName, string strPassword, object userState) {
            // Creates the callback on first use and keeps it in the field for reuse.
            if ((this.ValidateDistributerEmplayeeOperationCompleted == null)) {
                this.ValidateDistributerEmplayeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateDistributerEmplayeeOperationCompleted);
            }
            // Non-blocking form of the validation call. Its string result reaches callers only
            // through the completed event.
            this.InvokeAsync("ValidateDistributerEmplayee", new object[] {
                        strDealerCode,
                        strLoginName,
                        strPassword}, this.ValidateDistributerEmplayeeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds this operation's typed args from the completion data and raises its event.
        /// </summary>
        private void OnValidateDistributerEmplayeeOperationCompleted(object arg) {
            if ((this.ValidateDistributerEmplayeeCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ValidateDistributerEmplayeeCompletedEvent?.Invoke(this, new ValidateDistributerEmplayeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListEmployee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListEmployee(string strDealerCode, int nFunctionID) {
            // Sends the dealer code and an int in declared order.
            object[] results = this.Invoke("ListEmployee", new object[] {
                        strDealerCode,
                        nFunctionID});
            // The cast yields null when the response holds no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListEmployeeAsync(string strDealerCode, int nFunctionID) {
            // Adds a null user state and forwards.
            this.ListEmployeeAsync(strDealerCode, nFunctionID, null);
        }
        
        /// <remarks/>
        public void ListEmployeeAsync(string strDealerCode, int nFunctionID, object userState) {
            // The delegate is created on the first asynchronous call only.
            if ((this.ListEmployeeOperationCompleted == null)) {
                this.ListEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListEmployeeOperationCompleted);
            }
            // Same request layout as the blocking form, sent without blocking the caller.
            this.InvokeAsync("ListEmployee", new object[] {
                        strDealerCode,
                        nFunctionID}, this.ListEmployeeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the completed event for this operation when a subscriber is attached.
        /// </summary>
        private void OnListEmployeeOperationCompleted(object arg) {
            if ((this.ListEmployeeCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListEmployeeCompletedEvent?.Invoke(this, new ListEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateEmployeeforSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ValidateEmployeeforSupplier(string strDealerCode, int nEmployeeID) {
            // Sends the dealer code followed by an int employee id.
            object[] results = this.Invoke("ValidateEmployeeforSupplier", new object[] {
                        strDealerCode,
                        nEmployeeID});
            // Returns null when the response carries no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ValidateEmployeeforSupplierAsync(string strDealerCode, int nEmployeeID) {
            // Forwards with a null user state.
            this.ValidateEmployeeforSupplierAsync(strDealerCode, nEmployeeID, null);
        }
        
        /// <remarks/>
        public void ValidateEmployeeforSupplierAsync(string strDealerCode, int nEmployeeID, object userState) {
            // Caches the callback delegate after the first asynchronous call.
            if ((this.ValidateEmployeeforSupplierOperationCompleted == null)) {
                this.ValidateEmployeeforSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateEmployeeforSupplierOperationCompleted);
            }
            // Starts the request. The result arrives through the completed event.
            this.InvokeAsync("ValidateEmployeeforSupplier", new object[] {
                        strDealerCode,
                        nEmployeeID}, this.ValidateEmployeeforSupplierOperationCompleted, userState);
        }
        
        private void OnValidateEmployeeforSupplierOperationCompleted(object arg) {
            // From this operation on, the event field checked and called has no Event suffix in
            // its name, and it is called directly after the null check rather than through ?..
            if ((this.ValidateEmployeeforSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with this proxy as sender and the typed args built from the
                // completion data.
                this.ValidateEmployeeforSupplierCompleted(this, new ValidateEmployeeforSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnderWarrantyReturnlist", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetUnderWarrantyReturnlist(int intDepartmentID, int intCatogeryID, string strProductName, string strProductCode, string strTrackableNumber, int intSupplierId, string strCustomer, System.DateTime dtReturnFromDate, System.DateTime dtReturnToDate, string strDealerCode) {
            // Ten values in signature order, with the dealer code last, unlike most operations
            // above where it comes first. Several neighbouring arguments share a type, so a
            // reordering here compiles but sends values under the wrong element names.
            object[] results = this.Invoke("GetUnderWarrantyReturnlist", new object[] {
                        intDepartmentID,
                        intCatogeryID,
                        strProductName,
                        strProductCode,
                        strTrackableNumber,
                        intSupplierId,
                        strCustomer,
                        dtReturnFromDate,
                        dtReturnToDate,
                        strDealerCode});
            // The cast returns null when the response carries no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetUnderWarrantyReturnlistAsync(int intDepartmentID, int intCatogeryID, string strProductName, string strProductCode, string strTrackableNumber, int intSupplierId, string strCustomer, System.DateTime dtReturnFromDate, System.DateTime dtReturnToDate, string strDealerCode) {
            // Forwards all ten arguments and adds a null user state.
            this.GetUnderWarrantyReturnlistAsync(intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetUnderWarrantyReturnlistAsync(int intDepartmentID, int intCatogeryID, string strProductName, string strProductCode, string strTrackableNumber, int intSupplierId, string strCustomer, System.DateTime dtReturnFromDate, System.DateTime dtReturnToDate, string strDealerCode, object userState) {
            // The callback is created on the first asynchronous call and kept for later ones.
            if ((this.GetUnderWarrantyReturnlistOperationCompleted == null)) {
                this.GetUnderWarrantyReturnlistOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetUnderWarrantyReturnlistOperationCompleted);
            }
            // The order must match both the blocking method and the signature of the method named
            // by the string, which fixes how each slot is named in the request.
            this.InvokeAsync("GetUnderWarrantyReturnlist", new object[] {
                        intDepartmentID,
                        intCatogeryID,
                        strProductName,
                        strProductCode,
                        strTrackableNumber,
                        intSupplierId,
                        strCustomer,
                        dtReturnFromDate,
                        dtReturnToDate,
                        strDealerCode}, this.GetUnderWarrantyReturnlistOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises this operation's completed event once the asynchronous call finishes, failed or
        /// not.
        /// </summary>
        private void OnGetUnderWarrantyReturnlistOperationCompleted(object arg) {
            if ((this.GetUnderWarrantyReturnlistCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler gets Error and Cancelled alongside the results and should check them
                // first.
                this.GetUnderWarrantyReturnlistCompleted(this, new GetUnderWarrantyReturnlistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListInvoiceStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListInvoiceStatus(string strDealerCode) {
            // Single-argument request carrying the dealer code.
            object[] results = this.Invoke("ListInvoiceStatus", new object[] {
                        strDealerCode});
            // Returns null rather than throwing if no DataSet comes back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListInvoiceStatusAsync(string strDealerCode) {
            // Supplies a null user state.
            this.ListInvoiceStatusAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListInvoiceStatusAsync(string strDealerCode, object userState) {
            // Lazily creates and caches the callback for this operation.
            if ((this.ListInvoiceStatusOperationCompleted == null)) {
                this.ListInvoiceStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListInvoiceStatusOperationCompleted);
            }
            // Starts the request. The outcome arrives through the completed event.
            this.InvokeAsync("ListInvoiceStatus", new object[] {
                        strDealerCode}, this.ListInvoiceStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds the typed args and raises the event when a handler is attached.
        /// </summary>
        private void OnListInvoiceStatusOperationCompleted(object arg) {
            if ((this.ListInvoiceStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListInvoiceStatusCompleted(this, new ListInvoiceStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckInventoryContainer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckInventoryContainer(string strDealerCode, int iContainerID) {
            // Sends the dealer code and the container id in declared order.
            object[] results = this.Invoke("CheckInventoryContainer", new object[] {
                        strDealerCode,
                        iContainerID});
            // Unboxes the first result. For example, a reply of true is returned as true.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CheckInventoryContainerAsync(string strDealerCode, int iContainerID) {
            // Forwards with a null user state.
            this.CheckInventoryContainerAsync(strDealerCode, iContainerID, null);
        }
        
        /// <remarks/>
        public void CheckInventoryContainerAsync(string strDealerCode, int iContainerID, object userState) {
            // The callback delegate is created once per proxy instance.
            if ((this.CheckInventoryContainerOperationCompleted == null)) {
                this.CheckInventoryContainerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckInventoryContainerOperationCompleted);
            }
            // Asynchronous form, sending the same two values in the same order as the blocking
            // method.
            this.InvokeAsync("CheckInventoryContainer", new object[] {
                        strDealerCode,
                        iContainerID}, this.CheckInventoryContainerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises this operation's completed event with the typed args when a subscriber exists.
        /// </summary>
        private void OnCheckInventoryContainerOperationCompleted(object arg) {
            if ((this.CheckInventoryContainerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CheckInventoryContainerCompleted(this, new CheckInventoryContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryContainerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryContainerList(int iSiteID, int iProductID, int iLocationID, int iIsActive, int iContainerID, string strDealerCode) {
            // Five ints followed by the dealer code last. Because the first five slots are all
            // ints, swapping two of them compiles but sends each value under another parameter's
            // element name.
            object[] results = this.Invoke("InventoryContainerList", new object[] {
                        iSiteID,
                        iProductID,
                        iLocationID,
                        iIsActive,
                        iContainerID,
                        strDealerCode});
            // Returns the first result as a DataSet, which is null if the response contained none.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
