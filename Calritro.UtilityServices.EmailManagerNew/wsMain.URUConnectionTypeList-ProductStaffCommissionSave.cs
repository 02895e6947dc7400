/*
 * Wraps operations of the wsMain SOAP service as local methods on the client proxy, most of them
 * offered both as a blocking call and as an event-based async call. A blocking method packs its
 * arguments, in parameter order, into an object array, passes it to Invoke under the operation
 * name, and casts the first element of the reply to its declared return type. An async method
 * creates its per-operation SendOrPostCallback on first use, then starts InvokeAsync with it and
 * the caller's userState. When the call ends, the matching On...OperationCompleted handler unpacks
 * the InvokeCompletedEventArgs and raises that operation's Completed event, if anyone has
 * subscribed. The delegate fields and events are instance state, shared by every call made on the
 * same proxy object.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public void URUProfileRuleListAsync(string strDealerCode) {
            // Forwards a null userState, so the completion args carry a null UserState and cannot
            // be used to tell overlapping calls of this operation apart.
            this.URUProfileRuleListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void URUProfileRuleListAsync(string strDealerCode, object userState) {
            // The completion delegate is created only on the first async call and is reused for
            // every later call on this proxy instance; it always points at
            // OnURUProfileRuleListOperationCompleted.
            if ((this.URUProfileRuleListOperationCompleted == null)) {
                this.URUProfileRuleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnURUProfileRuleListOperationCompleted);
            }
            // Returns at once without waiting for the server; strDealerCode is the only argument
            // sent, and the outcome comes back later through the delegate together with userState.
            this.InvokeAsync("URUProfileRuleList", new object[] {
                        strDealerCode}, this.URUProfileRuleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished async call, whether it succeeded, failed or was cancelled; a
        /// failure is not thrown here but travels in the Error property.
        /// </summary>
        private void OnURUProfileRuleListOperationCompleted(object arg) {
            // With no subscriber the handler does nothing, so the result and any error of that
            // call are dropped without notice.
            if ((this.URUProfileRuleListCompleted != null)) {
                // The framework hands over the completion data typed as object; this cast recovers
                // Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the four completion values, in this order, into the operation-specific
                // args type that subscribers read the outcome from.
                this.URUProfileRuleListCompleted(this, new URUProfileRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUConnectionTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet URUConnectionTypeList(string strDealerCode) {
            // Blocks the calling thread until the reply arrives or the request fails. The name
            // string must equal this method's name, because Invoke finds the SOAP settings in the
            // attribute above by that name. A SOAP fault or transport error surfaces as an
            // exception and no result is returned.
            object[] results = this.Invoke("URUConnectionTypeList", new object[] {
                        strDealerCode});
            // results[0] holds the deserialized return value; the DataSet is built from the
            // response XML, so it is a new object owned by the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void URUConnectionTypeListAsync(string strDealerCode) {
            // Same null-userState shortcut as the other two-overload pairs in this proxy.
            this.URUConnectionTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void URUConnectionTypeListAsync(string strDealerCode, object userState) {
            // Lazy creation keeps one delegate per operation; the check runs on every call, but
            // the assignment happens only while the field is still null.
            if ((this.URUConnectionTypeListOperationCompleted == null)) {
                this.URUConnectionTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnURUConnectionTypeListOperationCompleted);
            }
            // Uses its own delegate field, so completions of this operation only ever reach
            // OnURUConnectionTypeListOperationCompleted and never another operation's handler.
            this.InvokeAsync("URUConnectionTypeList", new object[] {
                        strDealerCode}, this.URUConnectionTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Mirrors the other completion handlers: no subscriber means the outcome is discarded,
        /// otherwise the event is raised with this proxy as sender.
        /// </summary>
        private void OnURUConnectionTypeListOperationCompleted(object arg) {
            if ((this.URUConnectionTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers should check Error and Cancelled before reading the result, because
                // a failed call still reaches this line and raises the event.
                this.URUConnectionTypeListCompleted(this, new URUConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUProfileRuleSetupSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet URUProfileRuleSetupSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // In wrapped style each array element becomes a child element named after the
            // parameter in the same position, so the order dsChanges then strDealerCode must match
            // the signature.
            object[] results = this.Invoke("URUProfileRuleSetupSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Nothing here copies the reply back into dsChanges; any values the server filled in
            // are seen only in the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void URUProfileRuleSetupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards both arguments and a null userState to the full overload below.
            this.URUProfileRuleSetupSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void URUProfileRuleSetupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // First use creates the callback that routes this save's completion to
            // OnURUProfileRuleSetupSaveOperationCompleted.
            if ((this.URUProfileRuleSetupSaveOperationCompleted == null)) {
                this.URUProfileRuleSetupSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnURUProfileRuleSetupSaveOperationCompleted);
            }
            // The async form sends the same two arguments in the same order as the blocking form,
            // so both forms put the same values on the wire.
            this.InvokeAsync("URUProfileRuleSetupSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.URUProfileRuleSetupSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises URUProfileRuleSetupSaveCompleted only if it has a subscriber; the saved DataSet
        /// is reachable only through the args built here.
        /// </summary>
        private void OnURUProfileRuleSetupSaveOperationCompleted(object arg) {
            if ((this.URUProfileRuleSetupSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.URUProfileRuleSetupSaveCompleted(this, new URUProfileRuleSetupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionAccountableReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionAccountableReport(int iMonth, int iYear, string strDealerCode) {
            // iMonth and iYear are sent exactly as given, with no range check on this side; for
            // example iMonth 0 or 13 still reaches the server unchanged.
            object[] results = this.Invoke("CommissionAccountableReport", new object[] {
                        iMonth,
                        iYear,
                        strDealerCode});
            // The report comes back as a DataSet deserialized from the reply; its tables and
            // columns are whatever the server sends.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionAccountableReportAsync(int iMonth, int iYear, string strDealerCode) {
            // Shortcut overload; passing null userState is fine when only one report request is
            // outstanding at a time.
            this.CommissionAccountableReportAsync(iMonth, iYear, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionAccountableReportAsync(int iMonth, int iYear, string strDealerCode, object userState) {
            // The delegate is shared by all report calls on this instance, so parallel requests
            // are told apart only by the userState each caller supplies.
            if ((this.CommissionAccountableReportOperationCompleted == null)) {
                this.CommissionAccountableReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionAccountableReportOperationCompleted);
            }
            // The three arguments keep the same order as in the blocking call; swapping iMonth and
            // iYear would still compile, since both are int, but would send each value under the
            // other's element name.
            this.InvokeAsync("CommissionAccountableReport", new object[] {
                        iMonth,
                        iYear,
                        strDealerCode}, this.CommissionAccountableReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the report outcome through CommissionAccountableReportCompleted; with no
        /// subscriber the result is lost.
        /// </summary>
        private void OnCommissionAccountableReportOperationCompleted(object arg) {
            if ((this.CommissionAccountableReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionAccountableReportCompleted(this, new CommissionAccountableReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCardNumberExistency", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckCardNumberExistency(string strCardNumber, bool bPaymentCardTable, string strDealerCode) {
            // strCardNumber travels as element text in the request body; bPaymentCardTable is sent
            // as a boolean element alongside it.
            object[] results = this.Invoke("CheckCardNumberExistency", new object[] {
                        strCardNumber,
                        bPaymentCardTable,
                        strDealerCode});
            // The (bool) cast unboxes results[0]; it works because the reply is deserialized to
            // the declared bool return type.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CheckCardNumberExistencyAsync(string strCardNumber, bool bPaymentCardTable, string strDealerCode) {
            // Null userState is forwarded, as in every short overload here.
            this.CheckCardNumberExistencyAsync(strCardNumber, bPaymentCardTable, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckCardNumberExistencyAsync(string strCardNumber, bool bPaymentCardTable, string strDealerCode, object userState) {
            // First use wires the completion of this check to
            // OnCheckCardNumberExistencyOperationCompleted.
            if ((this.CheckCardNumberExistencyOperationCompleted == null)) {
                this.CheckCardNumberExistencyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckCardNumberExistencyOperationCompleted);
            }
            // The card number goes into the async request with the same argument order as the
            // blocking form.
            this.InvokeAsync("CheckCardNumberExistency", new object[] {
                        strCardNumber,
                        bPaymentCardTable,
                        strDealerCode}, this.CheckCardNumberExistencyOperationCompleted, userState);
        }
        
        /// <summary>
        /// The bool answer reaches callers only through CheckCardNumberExistencyCompleted; if no
        /// handler is attached it is discarded.
        /// </summary>
        private void OnCheckCardNumberExistencyOperationCompleted(object arg) {
            if ((this.CheckCardNumberExistencyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CheckCardNumberExistencyCompleted(this, new CheckCardNumberExistencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCardNumberAccessLog", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaveCardNumberAccessLog(int CreditCardNumberAccessLogID, int CustomerID, string CreditCardNumber, string AccessFor, int EmployeeID, string strDealerCode) {
            // Sends six values in signature order; the ints serialize as numbers, and
            // CreditCardNumber and AccessFor as strings, with no formatting or checking applied
            // here.
            object[] results = this.Invoke("SaveCardNumberAccessLog", new object[] {
                        CreditCardNumberAccessLogID,
                        CustomerID,
                        CreditCardNumber,
                        AccessFor,
                        EmployeeID,
                        strDealerCode});
            // The bool from the server is returned as is; this method attaches no further meaning
            // to true or false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCardNumberAccessLogAsync(int CreditCardNumberAccessLogID, int CustomerID, string CreditCardNumber, string AccessFor, int EmployeeID, string strDealerCode) {
            // Forwards all six log values plus a null userState.
            this.SaveCardNumberAccessLogAsync(CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCardNumberAccessLogAsync(int CreditCardNumberAccessLogID, int CustomerID, string CreditCardNumber, string AccessFor, int EmployeeID, string strDealerCode, object userState) {
            // The same lazily built callback serves every async access-log save issued through
            // this instance.
            if ((this.SaveCardNumberAccessLogOperationCompleted == null)) {
                this.SaveCardNumberAccessLogOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCardNumberAccessLogOperationCompleted);
            }
            // The argument order here must stay in step with the blocking method, since values are
            // matched to parameters by position.
            this.InvokeAsync("SaveCardNumberAccessLog", new object[] {
                        CreditCardNumberAccessLogID,
                        CustomerID,
                        CreditCardNumber,
                        AccessFor,
                        EmployeeID,
                        strDealerCode}, this.SaveCardNumberAccessLogOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveCardNumberAccessLogCompleted with the server's bool wrapped in its args, or
        /// does nothing when unsubscribed.
        /// </summary>
        private void OnSaveCardNumberAccessLogOperationCompleted(object arg) {
            if ((this.SaveCardNumberAccessLogCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveCardNumberAccessLogCompleted(this, new SaveCardNumberAccessLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCardAccessLogList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreditCardAccessLogList(string strCustomerName, System.DateTime DateFrom, System.DateTime DateTo, int EmployeeID, string strCardNumber, bool bAllowViewWholeCardNumber, string strDealerCode) {
            // DateFrom and DateTo serialize as XML date-time values; nothing here checks that
            // DateFrom comes before DateTo, so an inverted range reaches the server unchanged.
            object[] results = this.Invoke("CreditCardAccessLogList", new object[] {
                        strCustomerName,
                        DateFrom,
                        DateTo,
                        EmployeeID,
                        strCardNumber,
                        bAllowViewWholeCardNumber,
                        strDealerCode});
            // The list comes back as a DataSet parsed from the reply; the caller owns it from here
            // on.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CreditCardAccessLogListAsync(string strCustomerName, System.DateTime DateFrom, System.DateTime DateTo, int EmployeeID, string strCardNumber, bool bAllowViewWholeCardNumber, string strDealerCode) {
            // Seven filters forwarded with null userState.
            this.CreditCardAccessLogListAsync(strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CreditCardAccessLogListAsync(string strCustomerName, System.DateTime DateFrom, System.DateTime DateTo, int EmployeeID, string strCardNumber, bool bAllowViewWholeCardNumber, string strDealerCode, object userState) {
            // One delegate per operation; later calls skip creation and reuse it.
            if ((this.CreditCardAccessLogListOperationCompleted == null)) {
                this.CreditCardAccessLogListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCardAccessLogListOperationCompleted);
            }
            // bAllowViewWholeCardNumber is only passed through; this proxy does nothing with it
            // beyond sending it.
            this.InvokeAsync("CreditCardAccessLogList", new object[] {
                        strCustomerName,
                        DateFrom,
                        DateTo,
                        EmployeeID,
                        strCardNumber,
                        bAllowViewWholeCardNumber,
                        strDealerCode}, this.CreditCardAccessLogListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the access-log list; Error is set instead of a usable result when the
        /// call failed.
        /// </summary>
        private void OnCreditCardAccessLogListOperationCompleted(object arg) {
            if ((this.CreditCardAccessLogListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CreditCardAccessLogListCompleted(this, new CreditCardAccessLogListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnsDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReturnsDetailList(string Employee, string Product, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            // Employee and Product are passed as plain strings next to the date range; no trimming
            // or null check happens on this side.
            object[] results = this.Invoke("ReturnsDetailList", new object[] {
                        Employee,
                        Product,
                        DateFrom,
                        DateTo,
                        strDealerCode});
            // Cast of the first reply element to DataSet, as in the other list methods.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReturnsDetailListAsync(string Employee, string Product, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            // Delegates to the userState overload with null.
            this.ReturnsDetailListAsync(Employee, Product, DateFrom, DateTo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReturnsDetailListAsync(string Employee, string Product, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode, object userState) {
            // Creates the completion callback once, then reuses it for every ReturnsDetailList
            // call on this proxy.
            if ((this.ReturnsDetailListOperationCompleted == null)) {
                this.ReturnsDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnsDetailListOperationCompleted);
            }
            // Five arguments in the same positional order as the blocking form.
            this.InvokeAsync("ReturnsDetailList", new object[] {
                        Employee,
                        Product,
                        DateFrom,
                        DateTo,
                        strDealerCode}, this.ReturnsDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ReturnsDetailListCompleted only when a handler is attached.
        /// </summary>
        private void OnReturnsDetailListOperationCompleted(object arg) {
            if ((this.ReturnsDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReturnsDetailListCompleted(this, new ReturnsDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchAll", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchAll(string strSearchString, string strDealerCode) {
            // strSearchString is sent unchanged, so an empty search string still goes to the
            // server and what it returns for it is up to the server.
            object[] results = this.Invoke("CustomerSearchAll", new object[] {
                        strSearchString,
                        strDealerCode});
            // The search results arrive as a DataSet deserialized from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchAllAsync(string strSearchString, string strDealerCode) {
            // Null userState overload.
            this.CustomerSearchAllAsync(strSearchString, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchAllAsync(string strSearchString, string strDealerCode, object userState) {
            // Lazy creation of the completion delegate for customer searches.
            if ((this.CustomerSearchAllOperationCompleted == null)) {
                this.CustomerSearchAllOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchAllOperationCompleted);
            }
            // Starts the search and returns immediately; a later search started before this one
            // finishes uses the same delegate, so only userState distinguishes the two.
            this.InvokeAsync("CustomerSearchAll", new object[] {
                        strSearchString,
                        strDealerCode}, this.CustomerSearchAllOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the search outcome to CustomerSearchAllCompleted subscribers.
        /// </summary>
        private void OnCustomerSearchAllOperationCompleted(object arg) {
            if ((this.CustomerSearchAllCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerSearchAllCompleted(this, new CustomerSearchAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentAllocationSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends dsChanges as XML in the request; any server-side outcome is seen only in the
            // DataSet returned below, not in dsChanges.
            object[] results = this.Invoke("PaymentAllocationSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is a separate instance from dsChanges, so callers wanting the
            // saved state must read this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PaymentAllocationSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with null userState.
            this.PaymentAllocationSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PaymentAllocationSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // First call builds the callback pointing at
            // OnPaymentAllocationSaveOperationCompleted.
            if ((this.PaymentAllocationSaveOperationCompleted == null)) {
                this.PaymentAllocationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentAllocationSaveOperationCompleted);
            }
            // Same argument order as the blocking save.
            this.InvokeAsync("PaymentAllocationSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.PaymentAllocationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Errors from the async save are only visible through PaymentAllocationSaveCompleted's
        /// Error; unsubscribed callers never learn of them.
        /// </summary>
        private void OnPaymentAllocationSaveOperationCompleted(object arg) {
            if ((this.PaymentAllocationSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PaymentAllocationSaveCompleted(this, new PaymentAllocationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCalriTroFileStoreExists", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int CheckCalriTroFileStoreExists(string strDealerCode) {
            // The only argument is strDealerCode; the reply is a single int.
            object[] results = this.Invoke("CheckCalriTroFileStoreExists", new object[] {
                        strDealerCode});
            // (int) unboxes the deserialized value; this proxy gives no meaning to particular
            // numbers, so callers must go by what the server returns.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void CheckCalriTroFileStoreExistsAsync(string strDealerCode) {
            // Null userState shortcut.
            this.CheckCalriTroFileStoreExistsAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckCalriTroFileStoreExistsAsync(string strDealerCode, object userState) {
            // Completion delegate created once for this existence check.
            if ((this.CheckCalriTroFileStoreExistsOperationCompleted == null)) {
                this.CheckCalriTroFileStoreExistsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckCalriTroFileStoreExistsOperationCompleted);
            }
            // Async form with the single dealer code argument.
            this.InvokeAsync("CheckCalriTroFileStoreExists", new object[] {
                        strDealerCode}, this.CheckCalriTroFileStoreExistsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CheckCalriTroFileStoreExistsCompleted with the int result carried in its args.
        /// </summary>
        private void OnCheckCalriTroFileStoreExistsOperationCompleted(object arg) {
            if ((this.CheckCalriTroFileStoreExistsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CheckCalriTroFileStoreExistsCompleted(this, new CheckCalriTroFileStoreExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileStoreSettingsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FileStoreSettingsList(int iFileStoreSettingsID, string strFileStoreSettingsName, string strDealerCode) {
            // Both the numeric ID and the name are always sent; which of them the server filters
            // on is decided by the server, not here.
            object[] results = this.Invoke("FileStoreSettingsList", new object[] {
                        iFileStoreSettingsID,
                        strFileStoreSettingsName,
                        strDealerCode});
            // Returns the settings as a DataSet parsed from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FileStoreSettingsListAsync(int iFileStoreSettingsID, string strFileStoreSettingsName, string strDealerCode) {
            // Null userState overload for the settings list.
            this.FileStoreSettingsListAsync(iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void FileStoreSettingsListAsync(int iFileStoreSettingsID, string strFileStoreSettingsName, string strDealerCode, object userState) {
            // Lazily wires the settings-list completion handler.
            if ((this.FileStoreSettingsListOperationCompleted == null)) {
                this.FileStoreSettingsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFileStoreSettingsListOperationCompleted);
            }
            // Three arguments, same order as the blocking call.
            this.InvokeAsync("FileStoreSettingsList", new object[] {
                        iFileStoreSettingsID,
                        strFileStoreSettingsName,
                        strDealerCode}, this.FileStoreSettingsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the settings-list outcome to FileStoreSettingsListCompleted subscribers.
        /// </summary>
        private void OnFileStoreSettingsListOperationCompleted(object arg) {
            if ((this.FileStoreSettingsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.FileStoreSettingsListCompleted(this, new FileStoreSettingsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCustomerCommunicationHistoryFileStoreJob", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaveCustomerCommunicationHistoryFileStoreJob(System.DateTime jobStartTime, int iEmployeeID, bool blnEnable, bool bRunNow, string strCategoryName, string strJobName, string strDescription, string strStepName, string strCommand, string strScheduleName, string strDealerCode) {
            // Eleven values are sent in signature order; several neighbours share a type (strings,
            // bools), so a swap compiles but sends each value under the wrong element name.
            object[] results = this.Invoke("SaveCustomerCommunicationHistoryFileStoreJob", new object[] {
                        jobStartTime,
                        iEmployeeID,
                        blnEnable,
                        bRunNow,
                        strCategoryName,
                        strJobName,
                        strDescription,
                        strStepName,
                        strCommand,
                        strScheduleName,
                        strDealerCode});
            // The bool reply is returned without interpretation.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCustomerCommunicationHistoryFileStoreJobAsync(System.DateTime jobStartTime, int iEmployeeID, bool blnEnable, bool bRunNow, string strCategoryName, string strJobName, string strDescription, string strStepName, string strCommand, string strScheduleName, string strDealerCode) {
            // Passes all eleven values plus null userState to the full overload.
            this.SaveCustomerCommunicationHistoryFileStoreJobAsync(jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand, strScheduleName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCustomerCommunicationHistoryFileStoreJobAsync(System.DateTime jobStartTime, int iEmployeeID, bool blnEnable, bool bRunNow, string strCategoryName, string strJobName, string strDescription, string strStepName, string strCommand, string strScheduleName, string strDealerCode, object userState) {
            // One callback for this operation, created on first use.
            if ((this.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted == null)) {
                this.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCustomerCommunicationHistoryFileStoreJobOperationCompleted);
            }
            // The eleven-element array must list values in the same order as the blocking method,
            // or the two forms would send different data for the same inputs.
            this.InvokeAsync("SaveCustomerCommunicationHistoryFileStoreJob", new object[] {
                        jobStartTime,
                        iEmployeeID,
                        blnEnable,
                        bRunNow,
                        strCategoryName,
                        strJobName,
                        strDescription,
                        strStepName,
                        strCommand,
                        strScheduleName,
                        strDealerCode}, this.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveCustomerCommunicationHistoryFileStoreJobCompleted only when subscribed; its
        /// args carry the bool result or the error.
        /// </summary>
        private void OnSaveCustomerCommunicationHistoryFileStoreJobOperationCompleted(object arg) {
            if ((this.SaveCustomerCommunicationHistoryFileStoreJobCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveCustomerCommunicationHistoryFileStoreJobCompleted(this, new SaveCustomerCommunicationHistoryFileStoreJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileStoreSettingsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FileStoreSettingsSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized into the request; the server's version comes back as the
            // return value.
            object[] results = this.Invoke("FileStoreSettingsSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // A new DataSet from the reply, not dsChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FileStoreSettingsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState forwarding.
            this.FileStoreSettingsSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void FileStoreSettingsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // First async save creates the callback targeting
            // OnFileStoreSettingsSaveOperationCompleted.
            if ((this.FileStoreSettingsSaveOperationCompleted == null)) {
                this.FileStoreSettingsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFileStoreSettingsSaveOperationCompleted);
            }
            // Arguments in the blocking method's order.
            this.InvokeAsync("FileStoreSettingsSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.FileStoreSettingsSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the settings save; discarded if no handler is attached.
        /// </summary>
        private void OnFileStoreSettingsSaveOperationCompleted(object arg) {
            if ((this.FileStoreSettingsSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.FileStoreSettingsSaveCompleted(this, new FileStoreSettingsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductStaffCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductStaffCommissionList(int iProductStaffCommissionID, int iProductID, string strProductFreeTextSearch, int iProductDepartmentID, int iProductCategoryID, System.DateTime dtEffectiveDateAsAt, bool bActiveProductsOnly, bool bShowHistory, string strDealerCode) {
            // Nine filters are sent in signature order; the ints, DateTime and bools all travel as
            // typed XML elements, and no combination is rejected on this side.
            object[] results = this.Invoke("ProductStaffCommissionList", new object[] {
                        iProductStaffCommissionID,
                        iProductID,
                        strProductFreeTextSearch,
                        iProductDepartmentID,
                        iProductCategoryID,
                        dtEffectiveDateAsAt,
                        bActiveProductsOnly,
                        bShowHistory,
                        strDealerCode});
            // The commission list arrives as a DataSet from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductStaffCommissionListAsync(int iProductStaffCommissionID, int iProductID, string strProductFreeTextSearch, int iProductDepartmentID, int iProductCategoryID, System.DateTime dtEffectiveDateAsAt, bool bActiveProductsOnly, bool bShowHistory, string strDealerCode) {
            // Forwards the nine filters with null userState.
            this.ProductStaffCommissionListAsync(iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductStaffCommissionListAsync(int iProductStaffCommissionID, int iProductID, string strProductFreeTextSearch, int iProductDepartmentID, int iProductCategoryID, System.DateTime dtEffectiveDateAsAt, bool bActiveProductsOnly, bool bShowHistory, string strDealerCode, object userState) {
            // Completion delegate for the commission list, created once.
            if ((this.ProductStaffCommissionListOperationCompleted == null)) {
                this.ProductStaffCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductStaffCommissionListOperationCompleted);
            }
            // The async request sends the nine filters in the same order as the blocking form.
            this.InvokeAsync("ProductStaffCommissionList", new object[] {
                        iProductStaffCommissionID,
                        iProductID,
                        strProductFreeTextSearch,
                        iProductDepartmentID,
                        iProductCategoryID,
                        dtEffectiveDateAsAt,
                        bActiveProductsOnly,
                        bShowHistory,
                        strDealerCode}, this.ProductStaffCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductStaffCommissionListCompleted for subscribers; otherwise the list is
        /// dropped.
        /// </summary>
        private void OnProductStaffCommissionListOperationCompleted(object arg) {
            if ((this.ProductStaffCommissionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductStaffCommissionListCompleted(this, new ProductStaffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductStaffCommissionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductStaffCommissionSave(System.Data.DataSet dsSource, string strDealerCode) {
            // dsSource is sent as XML; the DataSet returned below is built from the reply and is a
            // separate object.
            object[] results = this.Invoke("ProductStaffCommissionSave", new object[] {
                        dsSource,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductStaffCommissionSaveAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // Null userState overload for the commission save.
            this.ProductStaffCommissionSaveAsync(dsSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductStaffCommissionSaveAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // First async save builds the callback that sends completion to
            // OnProductStaffCommissionSaveOperationCompleted.
            if ((this.ProductStaffCommissionSaveOperationCompleted == null)) {
                this.ProductStaffCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductStaffCommissionSaveOperationCompleted);
            }
            // Starts the save with dsSource and strDealerCode, in the same order as the blocking
            // method, and returns before the server replies.
            this.InvokeAsync("ProductStaffCommissionSave", new object[] {
                        dsSource,
                        strDealerCode}, this.ProductStaffCommissionSaveOperationCompleted, userState);
        }
    }
}
