/*
 * Calls the remote wsMain SOAP service over HTTP and exposes its operations as ordinary methods:
 * sale-order cancellation, validation and status correction, the sale, deal and handset-tariff
 * matrix queries, and the price-commission queries. The operations follow one pattern. A blocking
 * method packs its arguments into an object array for the base class Invoke and casts the first
 * result slot. An Async overload without userState forwards null. The fuller Async overload caches
 * a SendOrPostCallback in a per-operation field on first use, then calls InvokeAsync. That
 * callback reaches a private handler, which wraps the outcome in a typed event-args object and
 * raises the operation's Completed event.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CancelSaleOrders", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CancelSaleOrders(int[] SOIDs, int EmployeeID, System.DateTime dtUpdateDate, string strDealerCode) {
            // Invoke looks up the SOAP metadata by this method name on the proxy type, so the
            // string must match the name of the calling method exactly. The values are bound to
            // message elements by position, so the array must follow the declared parameter order.
            // Here EmployeeID comes before dtUpdateDate, which is the reverse of SaleOrderCancel.
            object[] results = this.Invoke("CancelSaleOrders", new object[] {
                        SOIDs,
                        EmployeeID,
                        dtUpdateDate,
                        strDealerCode});
            // In a wrapped literal call, the return value is the first slot of the results array.
            // A SOAP fault or HTTP failure is thrown out of Invoke before this cast runs, so a
            // false here is the service's own answer.
            return ((bool)(results[0]));
        }

        /// <remarks/>
        public void CancelSaleOrdersAsync(int[] SOIDs, int EmployeeID, System.DateTime dtUpdateDate, string strDealerCode) {
            // Passes a null userState, so the completion event cannot tell this call apart from
            // other calls of this operation started the same way. Use the userState overload when
            // several requests may be in flight at once.
            this.CancelSaleOrdersAsync(SOIDs, EmployeeID, dtUpdateDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CancelSaleOrdersAsync(int[] SOIDs, int EmployeeID, System.DateTime dtUpdateDate, string strDealerCode, object userState) {
            // The delegate is built only on the first async call and then reused from this field,
            // so later calls of this operation share one callback instance. Each operation has its
            // own such field; none is shared between operations.
            if ((this.CancelSaleOrdersOperationCompleted == null)) {
                // Binding to the private handler is the step that turns the base class's untyped
                // completion into the typed CancelSaleOrdersCompleted event.
                this.CancelSaleOrdersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCancelSaleOrdersOperationCompleted);
            }
            // InvokeAsync returns at once and runs the request in the background. The callback is
            // posted through the synchronization context captured at this call, so a call started
            // on a UI thread completes back on that thread. userState travels unchanged into the
            // event args.
            this.InvokeAsync("CancelSaleOrders", new object[] {
                        SOIDs,
                        EmployeeID,
                        dtUpdateDate,
                        strDealerCode}, this.CancelSaleOrdersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the base class's completion arguments typed as object, because a
        /// SendOrPostCallback carries a single object argument.
        /// </summary>
        private void OnCancelSaleOrdersOperationCompleted(object arg) {
            // With no subscriber, the outcome is dropped, including the Error of a failed request,
            // so a failure of an async call nobody listens to goes unreported.
            if ((this.CancelSaleOrdersCompleted != null)) {
                // The cast holds because InvokeAsync posts InvokeCompletedEventArgs to this
                // callback; a different callback argument would throw InvalidCastException here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied across. Results is the array
                // the blocking call would have returned, so its slot 0 holds the bool reply when
                // Error is null and Cancelled is false.
                this.CancelSaleOrdersCompleted(this, new CancelSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderCancel(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode) {
            // Sends a single order ID rather than an array. The date comes before the login
            // employee ID here, whereas CancelSaleOrders takes the employee first, so arguments
            // copied between the two calls must be reordered.
            object[] results = this.Invoke("SaleOrderCancel", new object[] {
                        iSaleOrderID,
                        dtUpdateDate,
                        iLoginEmployeeID,
                        strDealerCode});
            // Same unwrapping as above: slot 0 carries the service's bool answer, and transport or
            // SOAP failures have already been thrown by Invoke.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderCancelAsync(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode) {
            // Forwards to the userState overload with null, so the event args' UserState will be
            // null for calls started this way.
            this.SaleOrderCancelAsync(iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderCancelAsync(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode, object userState) {
            // Creates this operation's callback field only when it is still null, so the delegate
            // is allocated once per proxy instance, not once per call.
            if ((this.SaleOrderCancelOperationCompleted == null)) {
                this.SaleOrderCancelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCancelOperationCompleted);
            }
            // dtUpdateDate is serialized as an xs:dateTime, so the DateTime's Kind decides whether
            // a time-zone offset is written into the request text.
            this.InvokeAsync("SaleOrderCancel", new object[] {
                        iSaleOrderID,
                        dtUpdateDate,
                        iLoginEmployeeID,
                        strDealerCode}, this.SaleOrderCancelOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured synchronization context once the background request has finished,
        /// failed or been cancelled.
        /// </summary>
        private void OnSaleOrderCancelOperationCompleted(object arg) {
            // The subscriber check happens at completion time, not at call time, so a handler
            // attached after SaleOrderCancelAsync started, but before it finished, still receives
            // the result.
            if ((this.SaleOrderCancelCompleted != null)) {
                // Unpacks the base class's completion data so it can be re-wrapped in the
                // operation-specific event-args type below.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The sender is this proxy instance, so one handler serving several proxies can
                // tell which instance completed.
                this.SaleOrderCancelCompleted(this, new SaleOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancelValidate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderCancelValidate(int iSaleOrderID, string strDealerCode) {
            // Only the order ID and dealer code form the request, in that order. Every operation
            // in this proxy sends strDealerCode, so each call is scoped to a dealer by the
            // service.
            object[] results = this.Invoke("SaleOrderCancelValidate", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // Unboxes the bool reply from slot 0. The same array layout holds for every
            // single-return operation here.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderCancelValidateAsync(int iSaleOrderID, string strDealerCode) {
            // Null userState again. Concurrent validations started through this overload are
            // indistinguishable in the completion event.
            this.SaleOrderCancelValidateAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderCancelValidateAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // Lazily creates the validation callback. It is independent of the SaleOrderCancel
            // callback, so starting one operation does not affect the other's delegate.
            if ((this.SaleOrderCancelValidateOperationCompleted == null)) {
                this.SaleOrderCancelValidateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCancelValidateOperationCompleted);
            }
            // The argument array must mirror the blocking overload's order, order ID then dealer
            // code, or the service receives the values under the wrong element names.
            this.InvokeAsync("SaleOrderCancelValidate", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleOrderCancelValidateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Translates the untyped completion into SaleOrderCancelValidateCompleted; nothing is
        /// raised if no handler is attached.
        /// </summary>
        private void OnSaleOrderCancelValidateOperationCompleted(object arg) {
            // Reading the event field once per completion means handlers removed before completion
            // are not called.
            if ((this.SaleOrderCancelValidateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderCancelValidateCompleted(this, new SaleOrderCancelValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CorrectSaleOrderStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CorrectSaleOrderStatus(int iSaleOrderID, string strDealerCode) {
            // Same two-value request shape as SaleOrderCancelValidate. The two differ only in the
            // SOAP action and the method name used for the lookup.
            object[] results = this.Invoke("CorrectSaleOrderStatus", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // Returns the service's bool; an exception from Invoke propagates to the caller
            // unchanged, since nothing here catches it.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CorrectSaleOrderStatusAsync(int iSaleOrderID, string strDealerCode) {
            // Convenience overload that supplies a null userState.
            this.CorrectSaleOrderStatusAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CorrectSaleOrderStatusAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // First use of CorrectSaleOrderStatusAsync on this instance creates the cached
            // callback; later uses skip creation.
            if ((this.CorrectSaleOrderStatusOperationCompleted == null)) {
                this.CorrectSaleOrderStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCorrectSaleOrderStatusOperationCompleted);
            }
            // Queues the request and returns immediately. Results arrive only through
            // CorrectSaleOrderStatusCompleted, never as a return value.
            this.InvokeAsync("CorrectSaleOrderStatus", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.CorrectSaleOrderStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for the status correction. Errors surface only as the Error property of
        /// the event args, not as a thrown exception.
        /// </summary>
        private void OnCorrectSaleOrderStatusOperationCompleted(object arg) {
            // Checks for subscribers before doing any work, so an unobserved completion costs no
            // allocation.
            if ((this.CorrectSaleOrderStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CorrectSaleOrderStatusCompleted(this, new CorrectSaleOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleMatrixInitialDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleMatrixInitialDataList(string strDealerCode) {
            // A one-element request containing only the dealer code.
            object[] results = this.Invoke("SaleMatrixInitialDataList", new object[] {
                        strDealerCode});
            // The DataSet is rebuilt on the client from the XML in the reply. A null slot becomes
            // a null DataSet here without an exception, so check the result before reading its
            // Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleMatrixInitialDataListAsync(string strDealerCode) {
            // Supplies a null userState to the full overload.
            this.SaleMatrixInitialDataListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleMatrixInitialDataListAsync(string strDealerCode, object userState) {
            // Caches this operation's callback on first use.
            if ((this.SaleMatrixInitialDataListOperationCompleted == null)) {
                this.SaleMatrixInitialDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleMatrixInitialDataListOperationCompleted);
            }
            // The single-argument array must still be wrapped in an object array, because
            // InvokeAsync takes the parameters as one array.
            this.InvokeAsync("SaleMatrixInitialDataList", new object[] {
                        strDealerCode}, this.SaleMatrixInitialDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleMatrixInitialDataListCompleted with the DataSet carried in Results slot 0
        /// when the call succeeded.
        /// </summary>
        private void OnSaleMatrixInitialDataListOperationCompleted(object arg) {
            if ((this.SaleMatrixInitialDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleMatrixInitialDataListCompleted(this, new SaleMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDealMatrixInitialDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDealMatrixInitialDataList(int SiteID, string strDealerCode) {
            // Adds SiteID ahead of the dealer code, in that order, compared with
            // SaleMatrixInitialDataList.
            object[] results = this.Invoke("SaleDealMatrixInitialDataList", new object[] {
                        SiteID,
                        strDealerCode});
            // Same null-passes-through behaviour as the other DataSet-returning calls.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleDealMatrixInitialDataListAsync(int SiteID, string strDealerCode) {
            // Null userState forwarding overload.
            this.SaleDealMatrixInitialDataListAsync(SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleDealMatrixInitialDataListAsync(int SiteID, string strDealerCode, object userState) {
            // Lazy, once-per-instance callback creation for this operation.
            if ((this.SaleDealMatrixInitialDataListOperationCompleted == null)) {
                this.SaleDealMatrixInitialDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDealMatrixInitialDataListOperationCompleted);
            }
            // Argument order SiteID then dealer code, matching the blocking call so both build
            // identical request bodies.
            this.InvokeAsync("SaleDealMatrixInitialDataList", new object[] {
                        SiteID,
                        strDealerCode}, this.SaleDealMatrixInitialDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the completed DataSet result to subscribers of
        /// SaleDealMatrixInitialDataListCompleted.
        /// </summary>
        private void OnSaleDealMatrixInitialDataListOperationCompleted(object arg) {
            if ((this.SaleDealMatrixInitialDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDealMatrixInitialDataListCompleted(this, new SaleDealMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleHandsetTariffMatrixList(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // Twelve values in a fixed order: seven filter IDs (country, site, network, service
            // provider, connection type, business type, manufacturer), then bDisplayGP, the
            // currency symbol, the dealer code and two bool flags. The byte-array variant below
            // sends the identical sequence.
            object[] results = this.Invoke("SaleHandsetTariffMatrixList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction});
            // Returns the matrix as a DataSet; a null slot yields null rather than throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // Forwards all twelve arguments unchanged, plus a null userState.
            this.SaleHandsetTariffMatrixListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, null);
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, object userState) {
            // Creates the cached callback for the DataSet form of the handset-tariff matrix; the
            // byte form uses a separate field.
            if ((this.SaleHandsetTariffMatrixListOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixListOperationCompleted);
            }
            // The twelve positions must stay aligned with the blocking overload;
            // bOverrideHansetTariffRestriction is the last, twelfth, element.
            this.InvokeAsync("SaleHandsetTariffMatrixList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction}, this.SaleHandsetTariffMatrixListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the DataSet matrix query; the payload is whatever the service
        /// returned in slot 0.
        /// </summary>
        private void OnSaleHandsetTariffMatrixListOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleHandsetTariffMatrixListCompleted(this, new SaleHandsetTariffMatrixListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleHandsetTariffMatrixByteList(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // Takes the same twelve arguments in the same order as SaleHandsetTariffMatrixList;
            // only the reply form differs. The return attribute above makes the reply element
            // base64 text, which is decoded into a byte array.
            object[] results = this.Invoke("SaleHandsetTariffMatrixByteList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction});
            // The cast yields the decoded bytes; nothing here interprets their content, so any
            // decoding is up to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // Null userState forwarding overload for the byte-array matrix query.
            this.SaleHandsetTariffMatrixByteListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, null);
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, object userState) {
            // Separate cached callback so completions of this operation never reach the DataSet
            // variant's event.
            if ((this.SaleHandsetTariffMatrixByteListOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixByteListOperationCompleted);
            }
            // Argument sequence identical to the blocking byte-array call.
            this.InvokeAsync("SaleHandsetTariffMatrixByteList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction}, this.SaleHandsetTariffMatrixByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler whose event args carry the decoded byte array in Results slot 0.
        /// </summary>
        private void OnSaleHandsetTariffMatrixByteListOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleHandsetTariffMatrixByteListCompleted(this, new SaleHandsetTariffMatrixByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffMatrixListForPivot", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] HandsetTariffMatrixListForPivot(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID) {
            // Fifteen values: the twelve from SaleHandsetTariffMatrixByteList in the same
            // positions, followed by bIsInMatrix, bIsInHandsetTariffRestriction and EmployeeID as
            // positions 13 to 15.
            object[] results = this.Invoke("HandsetTariffMatrixListForPivot", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction,
                        bIsInMatrix,
                        bIsInHandsetTariffRestriction,
                        EmployeeID});
            // The reply is base64 text decoded to bytes by the return attribute, then returned
            // as-is.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void HandsetTariffMatrixListForPivotAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID) {
            // Passes all fifteen arguments through with a null userState appended as the
            // sixteenth.
            this.HandsetTariffMatrixListForPivotAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, bIsInMatrix, bIsInHandsetTariffRestriction, EmployeeID, null);
        }
        
        /// <remarks/>
        public void HandsetTariffMatrixListForPivotAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID, object userState) {
            // Caches the pivot query's own callback on the first async call.
            if ((this.HandsetTariffMatrixListForPivotOperationCompleted == null)) {
                this.HandsetTariffMatrixListForPivotOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffMatrixListForPivotOperationCompleted);
            }
            // The fifteen positions must match the blocking overload exactly; EmployeeID remains
            // the final element.
            this.InvokeAsync("HandsetTariffMatrixListForPivot", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction,
                        bIsInMatrix,
                        bIsInHandsetTariffRestriction,
                        EmployeeID}, this.HandsetTariffMatrixListForPivotOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the pivot query, raising HandsetTariffMatrixListForPivotCompleted
        /// when anyone listens.
        /// </summary>
        private void OnHandsetTariffMatrixListForPivotOperationCompleted(object arg) {
            if ((this.HandsetTariffMatrixListForPivotCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffMatrixListForPivotCompleted(this, new HandsetTariffMatrixListForPivotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Regeneratecombinations", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool Regeneratecombinations(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode) {
            // Eight values: the seven filter IDs shared with the matrix queries, plus the dealer
            // code as position 8. None of the display or commission flags are sent.
            object[] results = this.Invoke("Regeneratecombinations", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        strDealerCode});
            // Unboxes the bool reply from slot 0; failures arrive as exceptions from Invoke
            // instead.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void RegeneratecombinationsAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode) {
            // Null userState forwarding overload.
            this.RegeneratecombinationsAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RegeneratecombinationsAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode, object userState) {
            // Lazy creation of the callback used by every later RegeneratecombinationsAsync call
            // on this instance.
            if ((this.RegeneratecombinationsOperationCompleted == null)) {
                this.RegeneratecombinationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRegeneratecombinationsOperationCompleted);
            }
            // Eight-element array in the same order as the blocking call.
            this.InvokeAsync("Regeneratecombinations", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        strDealerCode}, this.RegeneratecombinationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler raising RegeneratecombinationsCompleted with the bool in Results slot
        /// 0.
        /// </summary>
        private void OnRegeneratecombinationsOperationCompleted(object arg) {
            if ((this.RegeneratecombinationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RegeneratecombinationsCompleted(this, new RegeneratecombinationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }


        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteListWithSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleHandsetTariffMatrixByteListWithSupplier(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission) {
            // Differs in layout from SaleHandsetTariffMatrixByteList. SupplierID takes position 11
            // and bAllowNonSaleStaffCommission moves to 12, and there is no override-restriction
            // flag. Arguments copied from that call would shift by one: its eleventh value, a
            // bool, cannot fill SupplierID here.
            object[] results = this.Invoke("SaleHandsetTariffMatrixByteListWithSupplier", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        SupplierID,
                        bAllowNonSaleStaffCommission});
            // Returns the base64-decoded bytes from slot 0 unchanged.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListWithSupplierAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission) {
            // Forwards the twelve arguments with a null userState.
            this.SaleHandsetTariffMatrixByteListWithSupplierAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, SupplierID, bAllowNonSaleStaffCommission, null);
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListWithSupplierAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission, object userState) {
            // This operation's own cached callback, created once.
            if ((this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted);
            }
            // Keeps SupplierID at position 11, just before the commission flag, matching the
            // blocking overload.
            this.InvokeAsync("SaleHandsetTariffMatrixByteListWithSupplier", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        SupplierID,
                        bAllowNonSaleStaffCommission}, this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler passing the supplier-specific byte result to subscribers.
        /// </summary>
        private void OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixByteListWithSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleHandsetTariffMatrixByteListWithSupplierCompleted(this, new SaleHandsetTariffMatrixByteListWithSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceCommissionCashBackList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffPriceCommissionCashBackList(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, string strDealerCode) {
            // Five values: site, handset, tariff and supplier IDs, then the dealer code.
            object[] results = this.Invoke("HandsetTariffPriceCommissionCashBackList", new object[] {
                        SiteID,
                        iHandsetID,
                        iTariffID,
                        iSupplierID,
                        strDealerCode});
            // DataSet result; null in slot 0 becomes a null return.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandsetTariffPriceCommissionCashBackListAsync(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, string strDealerCode) {
            // Null userState forwarding overload.
            this.HandsetTariffPriceCommissionCashBackListAsync(SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandsetTariffPriceCommissionCashBackListAsync(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, string strDealerCode, object userState) {
            // Caches the callback for this price-commission query.
            if ((this.HandsetTariffPriceCommissionCashBackListOperationCompleted == null)) {
                this.HandsetTariffPriceCommissionCashBackListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffPriceCommissionCashBackListOperationCompleted);
            }
            // Five-element array in the blocking call's order, so both paths build the same
            // request.
            this.InvokeAsync("HandsetTariffPriceCommissionCashBackList", new object[] {
                        SiteID,
                        iHandsetID,
                        iTariffID,
                        iSupplierID,
                        strDealerCode}, this.HandsetTariffPriceCommissionCashBackListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the price-commission list, carrying the DataSet in Results slot
        /// 0.
        /// </summary>
        private void OnHandsetTariffPriceCommissionCashBackListOperationCompleted(object arg) {
            if ((this.HandsetTariffPriceCommissionCashBackListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffPriceCommissionCashBackListCompleted(this, new HandsetTariffPriceCommissionCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceCommissionCashBackListRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffPriceCommissionCashBackListRetail(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, int iItemSupplierID, bool bIsContract, string strDealerCode) {
            // Seven values. iItemSupplierID and bIsContract sit between iSupplierID and the dealer
            // code, so the dealer code moves from position 5 in the non-retail call to position 7
            // here.
            object[] results = this.Invoke("HandsetTariffPriceCommissionCashBackListRetail", new object[] {
                        SiteID,
                        iHandsetID,
                        iTariffID,
                        iSupplierID,
                        iItemSupplierID,
                        bIsContract,
                        strDealerCode});
            // Returns the DataSet from slot 0, or null if the reply held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandsetTariffPriceCommissionCashBackListRetailAsync(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, int iItemSupplierID, bool bIsContract, string strDealerCode) {
            // Forwards the seven arguments to the userState overload with null.
            this.HandsetTariffPriceCommissionCashBackListRetailAsync(SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode, null);
        }
    }
}
