#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Runs the claim search synchronously and blocks the calling thread until the reply
        /// arrives or Invoke throws. With document/literal wrapped style, the request body is one
        /// element named after the operation in the request namespace, with one child per parameter
        /// named after that parameter. Renaming a parameter therefore changes what the service
        /// receives, even though C# callers would still compile.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderVoucherSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackClaimBySaleOrderVoucherSearch(string SaleOrderReference, string Name, string PostCode, int ChannelID, System.DateTime CashBackDueDate, int PaymentStatusID, string VoucherReference, System.DateTime CashBackDueDateFrom, System.DateTime CashBackDueDateTo, string strDealerCode) {
            // Invoke finds this method's SOAP metadata by the name string, so the string must
            // equal the C# method name. The object array is matched to the parameters by position:
            // ten values for ten parameters, in declaration order. Swapping two entries of the
            // same type, such as the three DateTime values, would compile and send each value
            // under the wrong element name.
            object[] results = this.Invoke("CashBackClaimBySaleOrderVoucherSearch", new object[] {
                        SaleOrderReference,
                        Name,
                        PostCode,
                        ChannelID,
                        CashBackDueDate,
                        PaymentStatusID,
                        VoucherReference,
                        CashBackDueDateFrom,
                        CashBackDueDateTo,
                        strDealerCode});
            // Element 0 of the reply array is the operation's return value, and with no ref or out
            // parameters it is the only element. A SOAP fault is thrown from Invoke as an
            // exception, so this cast only runs after a successful reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderVoucherSearchAsync(string SaleOrderReference, string Name, string PostCode, int ChannelID, System.DateTime CashBackDueDate, int PaymentStatusID, string VoucherReference, System.DateTime CashBackDueDateFrom, System.DateTime CashBackDueDateTo, string strDealerCode) {
            // Passes a null userState, so the Completed handler sees UserState as null. Use the
            // other overload with distinct state objects to tell apart several searches started
            // from the same instance.
            this.CashBackClaimBySaleOrderVoucherSearchAsync(SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderVoucherSearchAsync(string SaleOrderReference, string Name, string PostCode, int ChannelID, System.DateTime CashBackDueDate, int PaymentStatusID, string VoucherReference, System.DateTime CashBackDueDateFrom, System.DateTime CashBackDueDateTo, string strDealerCode, object userState) {
            // The callback delegate is built only on the first async call and is kept in the
            // field, so later calls reuse one delegate bound to this instance.
            if ((this.CashBackClaimBySaleOrderVoucherSearchOperationCompleted == null)) {
                this.CashBackClaimBySaleOrderVoucherSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackClaimBySaleOrderVoucherSearchOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background. Completion is
            // posted through the SynchronizationContext that is current when this line runs, so a
            // call made from a UI thread gets its Completed event back on that UI thread.
            this.InvokeAsync("CashBackClaimBySaleOrderVoucherSearch", new object[] {
                        SaleOrderReference,
                        Name,
                        PostCode,
                        ChannelID,
                        CashBackDueDate,
                        PaymentStatusID,
                        VoucherReference,
                        CashBackDueDateFrom,
                        CashBackDueDateTo,
                        strDealerCode}, this.CashBackClaimBySaleOrderVoucherSearchOperationCompleted, userState);
        }
        
        private void OnCashBackClaimBySaleOrderVoucherSearchOperationCompleted(object arg) {
            // With no subscriber, the result, any error and the cancelled flag are all dropped
            // without a trace. Attach the handler before starting the call.
            if ((this.CashBackClaimBySaleOrderVoucherSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is the same array the synchronous Invoke would return (return value at
                // index 0). It is handed on unchanged together with Error, Cancelled and the
                // caller's UserState.
                this.CashBackClaimBySaleOrderVoucherSearchCompleted(this, new CashBackClaimBySaleOrderVoucherSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackVoucherRpt", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackVoucherRpt(int SaleOrderID, string strDealerCode) {
            // Sends the sale order ID first and the dealer code second. The order must follow the
            // parameter list, as Invoke maps the array by position.
            object[] results = this.Invoke("CashBackVoucherRpt", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // The DataSet is rebuilt from the reply XML. When this returns, it belongs to the
            // caller and holds no link back to the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackVoucherRptAsync(int SaleOrderID, string strDealerCode) {
            // Short form with a null userState, as for the search above.
            this.CashBackVoucherRptAsync(SaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackVoucherRptAsync(int SaleOrderID, string strDealerCode, object userState) {
            // Created once per proxy instance and reused by every later CashBackVoucherRptAsync
            // call.
            if ((this.CashBackVoucherRptOperationCompleted == null)) {
                this.CashBackVoucherRptOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackVoucherRptOperationCompleted);
            }
            // Arguments are sent in the same order as the synchronous form. The callback field set
            // just above is passed so that completion reaches
            // OnCashBackVoucherRptOperationCompleted.
            this.InvokeAsync("CashBackVoucherRpt", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.CashBackVoucherRptOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the framework's completion data into the report-specific event args.
        /// </summary>
        private void OnCashBackVoucherRptOperationCompleted(object arg) {
            // Unsubscribed completions, including failures, are dropped here.
            if ((this.CashBackVoucherRptCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CashBackVoucherRptCompleted(this, new CashBackVoucherRptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackClaimInfo(string CashBackVoucherRefference, System.DateTime CurrentDate, string strDealerCode) {
            // Three values go out: the voucher reference, the date and the dealer code. The date
            // is whatever the caller passes, since this method supplies none of its own. The
            // parameter name CashBackVoucherRefference becomes the XML element name, so its
            // spelling has to match the service contract.
            object[] results = this.Invoke("CashBackClaimInfo", new object[] {
                        CashBackVoucherRefference,
                        CurrentDate,
                        strDealerCode});
            // A fault throws from Invoke before this line, so a returned DataSet always comes from
            // a successful reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackClaimInfoAsync(string CashBackVoucherRefference, System.DateTime CurrentDate, string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackClaimInfoAsync(CashBackVoucherRefference, CurrentDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackClaimInfoAsync(string CashBackVoucherRefference, System.DateTime CurrentDate, string strDealerCode, object userState) {
            // Lazily creates the single delegate that all CashBackClaimInfoAsync calls on this
            // instance share.
            if ((this.CashBackClaimInfoOperationCompleted == null)) {
                this.CashBackClaimInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackClaimInfoOperationCompleted);
            }
            // Queues the request and returns without waiting. The result reaches
            // CashBackClaimInfoCompleted through the callback.
            this.InvokeAsync("CashBackClaimInfo", new object[] {
                        CashBackVoucherRefference,
                        CurrentDate,
                        strDealerCode}, this.CashBackClaimInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the posted SynchronizationContext, not on the thread that carried the network
        /// call.
        /// </summary>
        private void OnCashBackClaimInfoOperationCompleted(object arg) {
            // Skips raising the event when no handler is attached.
            if ((this.CashBackClaimInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is passed through rather than thrown, so handlers must check it before
                // reading the result.
                this.CashBackClaimInfoCompleted(this, new CashBackClaimInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackClaimBySaleOrderInfo(string SaleOrderRefference, string strDealerCode) {
            // Looks up claims by sale order reference. The element name SaleOrderRefference comes
            // from the parameter name, so changing that spelling would change the request the
            // service sees.
            object[] results = this.Invoke("CashBackClaimBySaleOrderInfo", new object[] {
                        SaleOrderRefference,
                        strDealerCode});
            // Single return value at index 0, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderInfoAsync(string SaleOrderRefference, string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackClaimBySaleOrderInfoAsync(SaleOrderRefference, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderInfoAsync(string SaleOrderRefference, string strDealerCode, object userState) {
            // Created on first use and reused afterwards.
            if ((this.CashBackClaimBySaleOrderInfoOperationCompleted == null)) {
                this.CashBackClaimBySaleOrderInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackClaimBySaleOrderInfoOperationCompleted);
            }
            // Two arguments, in the same order as the synchronous call.
            this.InvokeAsync("CashBackClaimBySaleOrderInfo", new object[] {
                        SaleOrderRefference,
                        strDealerCode}, this.CashBackClaimBySaleOrderInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackClaimBySaleOrderInfoAsync.
        /// </summary>
        private void OnCashBackClaimBySaleOrderInfoOperationCompleted(object arg) {
            if ((this.CashBackClaimBySaleOrderInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the four framework values in the operation-specific args type and raises
                // the event with this proxy as the sender.
                this.CashBackClaimBySaleOrderInfoCompleted(this, new CashBackClaimBySaleOrderInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VoucherInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VoucherInfo(string CashBackVoucherRefference, string strDealerCode) {
            // Fetches voucher data by voucher reference and dealer code. It shares the
            // CashBackVoucherRefference element name with CashBackClaimInfo.
            object[] results = this.Invoke("VoucherInfo", new object[] {
                        CashBackVoucherRefference,
                        strDealerCode});
            // The reply's first element is the DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VoucherInfoAsync(string CashBackVoucherRefference, string strDealerCode) {
            // Forwards with a null userState.
            this.VoucherInfoAsync(CashBackVoucherRefference, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VoucherInfoAsync(string CashBackVoucherRefference, string strDealerCode, object userState) {
            // One delegate per instance, built on the first async call.
            if ((this.VoucherInfoOperationCompleted == null)) {
                this.VoucherInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVoucherInfoOperationCompleted);
            }
            // Queues the request on the background path and returns immediately.
            this.InvokeAsync("VoucherInfo", new object[] {
                        CashBackVoucherRefference,
                        strDealerCode}, this.VoucherInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion for VoucherInfoAsync.
        /// </summary>
        private void OnVoucherInfoOperationCompleted(object arg) {
            // Drops the completion if VoucherInfoCompleted has no subscribers.
            if ((this.VoucherInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VoucherInfoCompleted(this, new VoucherInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CashBackClaimSave(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, bool bByCheque, string ChequeNo, bool bUseCashBackBank, string strDealerCode) {
            // Saves a claim. The whole dsCashBack DataSet is serialized into the request along
            // with eleven scalar values. The array holds twelve entries matching the twelve
            // parameters in order, and the two bools, bByCheque and bUseCashBackBank, sit at
            // indices 8 and 10 around ChequeNo.
            object[] results = this.Invoke("CashBackClaimSave", new object[] {
                        dsCashBack,
                        TotalPayment,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        ShiftID,
                        CurrencyID,
                        Comment,
                        bByCheque,
                        ChequeNo,
                        bUseCashBackBank,
                        strDealerCode});
            // The bool the service returns is unboxed from element 0. A fault throws from Invoke
            // instead of producing false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackClaimSaveAsync(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, bool bByCheque, string ChequeNo, bool bUseCashBackBank, string strDealerCode) {
            // Forwards all twelve values with a null userState.
            this.CashBackClaimSaveAsync(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackClaimSaveAsync(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, bool bByCheque, string ChequeNo, bool bUseCashBackBank, string strDealerCode, object userState) {
            // Builds the save callback once per instance.
            if ((this.CashBackClaimSaveOperationCompleted == null)) {
                this.CashBackClaimSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackClaimSaveOperationCompleted);
            }
            // The DataSet is serialized when the request is written, not at this call. Changes
            // made to dsCashBack after this line but before the request goes out may therefore end
            // up in what is sent.
            this.InvokeAsync("CashBackClaimSave", new object[] {
                        dsCashBack,
                        TotalPayment,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        ShiftID,
                        CurrencyID,
                        Comment,
                        bByCheque,
                        ChequeNo,
                        bUseCashBackBank,
                        strDealerCode}, this.CashBackClaimSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackClaimSaveAsync.
        /// </summary>
        private void OnCashBackClaimSaveOperationCompleted(object arg) {
            // A failed save with no subscriber goes unnoticed, because the Error value is only
            // surfaced through the event.
            if ((this.CashBackClaimSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState through to the typed args.
                this.CashBackClaimSaveCompleted(this, new CashBackClaimSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CashBackClaimBySaleOrderSave(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, System.Data.DataSet dsAllocation, ref int iInvoiceID, System.Data.DataSet dsDisplay, bool bDirectPayment, string strDealerCode) {
            // The only operation here with a ref parameter. The caller's current iInvoiceID goes
            // out as the tenth array entry (index 9), between dsAllocation and dsDisplay. Three
            // DataSets travel in the request: dsCashBack, dsAllocation and dsDisplay.
            object[] results = this.Invoke("CashBackClaimBySaleOrderSave", new object[] {
                        dsCashBack,
                        TotalPayment,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        ShiftID,
                        CurrencyID,
                        Comment,
                        dsAllocation,
                        iInvoiceID,
                        dsDisplay,
                        bDirectPayment,
                        strDealerCode});
            // Invoke returns the return value at index 0, followed by the ref and out values in
            // declaration order, so index 1 is the invoice ID sent back by the service. For
            // example, a caller passing 0 whose reply carries 57 ends up with its variable set to
            // 57. If Invoke throws, this line never runs and the caller's variable keeps its old
            // value.
            iInvoiceID = ((int)(results[1]));
            // The bool result is read only after the ref value has been written back.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderSaveAsync(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, System.Data.DataSet dsAllocation, int iInvoiceID, System.Data.DataSet dsDisplay, bool bDirectPayment, string strDealerCode) {
            // The async form takes iInvoiceID by value, so the ID the service returns cannot reach
            // the caller's variable. It is available instead at index 1 of the Results passed to
            // the Completed event.
            this.CashBackClaimBySaleOrderSaveAsync(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, dsAllocation, iInvoiceID, dsDisplay, bDirectPayment, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackClaimBySaleOrderSaveAsync(System.Data.DataSet dsCashBack, decimal TotalPayment, int EmployeeID, int SiteID, int WorkStationID, int ShiftID, int CurrencyID, string Comment, System.Data.DataSet dsAllocation, int iInvoiceID, System.Data.DataSet dsDisplay, bool bDirectPayment, string strDealerCode, object userState) {
            // The callback for this operation is created once and reused.
            if ((this.CashBackClaimBySaleOrderSaveOperationCompleted == null)) {
                this.CashBackClaimBySaleOrderSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackClaimBySaleOrderSaveOperationCompleted);
            }
            // The invoice ID is sent with whatever value the caller supplied. The reply's copy
            // only appears in the completion data.
            this.InvokeAsync("CashBackClaimBySaleOrderSave", new object[] {
                        dsCashBack,
                        TotalPayment,
                        EmployeeID,
                        SiteID,
                        WorkStationID,
                        ShiftID,
                        CurrencyID,
                        Comment,
                        dsAllocation,
                        iInvoiceID,
                        dsDisplay,
                        bDirectPayment,
                        strDealerCode}, this.CashBackClaimBySaleOrderSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackClaimBySaleOrderSaveAsync.
        /// </summary>
        private void OnCashBackClaimBySaleOrderSaveOperationCompleted(object arg) {
            // Nothing is raised when no one subscribes, so the returned invoice ID is lost as
            // well.
            if ((this.CashBackClaimBySaleOrderSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Both the bool result and the returned invoice ID travel inside the Results array
                // given to the typed args.
                this.CashBackClaimBySaleOrderSaveCompleted(this, new CashBackClaimBySaleOrderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackOnStop", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CashBackOnStop(int iConnectionComponentID, bool bOnStop, System.DateTime UpdatedDate, int UpdatedEmployeeID, System.Data.DataSet dsHistoryChanges, string strDealerCode) {
            // Sets or clears the stop flag for a connection component. bOnStop, the update date
            // and the employee ID are sent exactly as given. dsHistoryChanges is serialized into
            // the same request, so flag and history go out in one call.
            object[] results = this.Invoke("CashBackOnStop", new object[] {
                        iConnectionComponentID,
                        bOnStop,
                        UpdatedDate,
                        UpdatedEmployeeID,
                        dsHistoryChanges,
                        strDealerCode});
            // The bool reply is unboxed from element 0.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackOnStopAsync(int iConnectionComponentID, bool bOnStop, System.DateTime UpdatedDate, int UpdatedEmployeeID, System.Data.DataSet dsHistoryChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackOnStopAsync(iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackOnStopAsync(int iConnectionComponentID, bool bOnStop, System.DateTime UpdatedDate, int UpdatedEmployeeID, System.Data.DataSet dsHistoryChanges, string strDealerCode, object userState) {
            // Lazily creates the shared delegate for CashBackOnStopAsync.
            if ((this.CashBackOnStopOperationCompleted == null)) {
                this.CashBackOnStopOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackOnStopOperationCompleted);
            }
            // Six arguments, ordered as in the synchronous method.
            this.InvokeAsync("CashBackOnStop", new object[] {
                        iConnectionComponentID,
                        bOnStop,
                        UpdatedDate,
                        UpdatedEmployeeID,
                        dsHistoryChanges,
                        strDealerCode}, this.CashBackOnStopOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackOnStopAsync.
        /// </summary>
        private void OnCashBackOnStopOperationCompleted(object arg) {
            // Unsubscribed completions are discarded.
            if ((this.CashBackOnStopCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CashBackOnStopCompleted(this, new CashBackOnStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackStopHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackStopHistoryList(int iConnectionComponentID, string strDealerCode) {
            // Requests the stop history for one connection component. It uses the same
            // iConnectionComponentID element name as CashBackOnStop.
            object[] results = this.Invoke("CashBackStopHistoryList", new object[] {
                        iConnectionComponentID,
                        strDealerCode});
            // Element 0 holds the history DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackStopHistoryListAsync(int iConnectionComponentID, string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackStopHistoryListAsync(iConnectionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackStopHistoryListAsync(int iConnectionComponentID, string strDealerCode, object userState) {
            // Builds the delegate on first use.
            if ((this.CashBackStopHistoryListOperationCompleted == null)) {
                this.CashBackStopHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackStopHistoryListOperationCompleted);
            }
            // Queues the history request and returns.
            this.InvokeAsync("CashBackStopHistoryList", new object[] {
                        iConnectionComponentID,
                        strDealerCode}, this.CashBackStopHistoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackStopHistoryListAsync.
        /// </summary>
        private void OnCashBackStopHistoryListOperationCompleted(object arg) {
            if ((this.CashBackStopHistoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with this proxy as the sender.
                this.CashBackStopHistoryListCompleted(this, new CashBackStopHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackExportLoadLookups", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackExportLoadLookups(string strDealerCode) {
            // The only argument is the dealer code, so the array has a single entry.
            object[] results = this.Invoke("CashBackExportLoadLookups", new object[] {
                        strDealerCode});
            // The lookup data comes back as one DataSet at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackExportLoadLookupsAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackExportLoadLookupsAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackExportLoadLookupsAsync(string strDealerCode, object userState) {
            // Delegate created once, then reused.
            if ((this.CashBackExportLoadLookupsOperationCompleted == null)) {
                this.CashBackExportLoadLookupsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackExportLoadLookupsOperationCompleted);
            }
            // Sends the single dealer-code argument in the background.
            this.InvokeAsync("CashBackExportLoadLookups", new object[] {
                        strDealerCode}, this.CashBackExportLoadLookupsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackExportLoadLookupsAsync.
        /// </summary>
        private void OnCashBackExportLoadLookupsOperationCompleted(object arg) {
            // No subscriber means the lookups are discarded.
            if ((this.CashBackExportLoadLookupsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CashBackExportLoadLookupsCompleted(this, new CashBackExportLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackExport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CashBackExport(int StatusID, int SiteID, int ChannelID, System.DateTime DateFrom, System.DateTime DateTo, bool WithDetails, string strDealerCode) {
            // Export query with status, site, channel, a DateFrom–DateTo range and a WithDetails
            // flag. The three ints come first, so swapping StatusID, SiteID and ChannelID in the
            // array would compile and send each value under the wrong element name.
            object[] results = this.Invoke("CashBackExport", new object[] {
                        StatusID,
                        SiteID,
                        ChannelID,
                        DateFrom,
                        DateTo,
                        WithDetails,
                        strDealerCode});
            // Returns the export DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CashBackExportAsync(int StatusID, int SiteID, int ChannelID, System.DateTime DateFrom, System.DateTime DateTo, bool WithDetails, string strDealerCode) {
            // Forwards with a null userState.
            this.CashBackExportAsync(StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CashBackExportAsync(int StatusID, int SiteID, int ChannelID, System.DateTime DateFrom, System.DateTime DateTo, bool WithDetails, string strDealerCode, object userState) {
            // The export callback is created on the first async call.
            if ((this.CashBackExportOperationCompleted == null)) {
                this.CashBackExportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCashBackExportOperationCompleted);
            }
            // Seven arguments in the same order as the synchronous form.
            this.InvokeAsync("CashBackExport", new object[] {
                        StatusID,
                        SiteID,
                        ChannelID,
                        DateFrom,
                        DateTo,
                        WithDetails,
                        strDealerCode}, this.CashBackExportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CashBackExportAsync.
        /// </summary>
        private void OnCashBackExportOperationCompleted(object arg) {
            // Drops the completion if CashBackExportCompleted is unset.
            if ((this.CashBackExportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CashBackExportCompleted(this, new CashBackExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCashBackDetails(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode) {
            // Customer details for one customer ID over a date range. DateTime is a value type, so
            // both bounds are always sent and neither can be left out.
            object[] results = this.Invoke("CustomerCashBackDetails", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode});
            // The details DataSet is element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerCashBackDetailsAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode) {
            // Forwards with a null userState.
            this.CustomerCashBackDetailsAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerCashBackDetailsAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode, object userState) {
            // One callback delegate per instance.
            if ((this.CustomerCashBackDetailsOperationCompleted == null)) {
                this.CustomerCashBackDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCashBackDetailsOperationCompleted);
            }
            // Four arguments, matching the synchronous method.
            this.InvokeAsync("CustomerCashBackDetails", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode}, this.CustomerCashBackDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CustomerCashBackDetailsAsync.
        /// </summary>
        private void OnCustomerCashBackDetailsOperationCompleted(object arg) {
            // Unsubscribed completions are discarded.
            if ((this.CustomerCashBackDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerCashBackDetailsCompleted(this, new CustomerCashBackDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackStatement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCashBackStatement(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode, bool bIsSummary) {
            // In this operation strDealerCode is fourth and bIsSummary is last, unlike the other
            // operations where the dealer code comes last. The array must keep exactly this order
            // to line up with the parameters.
            object[] results = this.Invoke("CustomerCashBackStatement", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode,
                        bIsSummary});
            // Returns the statement DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerCashBackStatementAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode, bool bIsSummary) {
            // Forwards five values with a null userState.
            this.CustomerCashBackStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary, null);
        }
        
        /// <remarks/>
        public void CustomerCashBackStatementAsync(int iCustomerID, System.DateTime dtFromDate, System.DateTime dtToDate, string strDealerCode, bool bIsSummary, object userState) {
            // Lazily creates the statement callback.
            if ((this.CustomerCashBackStatementOperationCompleted == null)) {
                this.CustomerCashBackStatementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCashBackStatementOperationCompleted);
            }
            // Keeps strDealerCode before bIsSummary, as the synchronous call does.
            this.InvokeAsync("CustomerCashBackStatement", new object[] {
                        iCustomerID,
                        dtFromDate,
                        dtToDate,
                        strDealerCode,
                        bIsSummary}, this.CustomerCashBackStatementOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CustomerCashBackStatementAsync.
        /// </summary>
        private void OnCustomerCashBackStatementOperationCompleted(object arg) {
            if ((this.CustomerCashBackStatementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the framework's completion data through to the typed args.
                this.CustomerCashBackStatementCompleted(this, new CustomerCashBackStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackVoucherDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCashBackVoucherDetailList(int iConnectionComponentID, string strDealerCode) {
            // Voucher detail list for one connection component, keyed the same way as the stop
            // operations.
            object[] results = this.Invoke("CustomerCashBackVoucherDetailList", new object[] {
                        iConnectionComponentID,
                        strDealerCode});
            // Element 0 is the detail DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerCashBackVoucherDetailListAsync(int iConnectionComponentID, string strDealerCode) {
            // Forwards with a null userState.
            this.CustomerCashBackVoucherDetailListAsync(iConnectionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerCashBackVoucherDetailListAsync(int iConnectionComponentID, string strDealerCode, object userState) {
            // Delegate built once per instance.
            if ((this.CustomerCashBackVoucherDetailListOperationCompleted == null)) {
                this.CustomerCashBackVoucherDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCashBackVoucherDetailListOperationCompleted);
            }
            // Queues the request and returns without waiting.
            this.InvokeAsync("CustomerCashBackVoucherDetailList", new object[] {
                        iConnectionComponentID,
                        strDealerCode}, this.CustomerCashBackVoucherDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion target for CustomerCashBackVoucherDetailListAsync.
        /// </summary>
        private void OnCustomerCashBackVoucherDetailListOperationCompleted(object arg) {
            if ((this.CustomerCashBackVoucherDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event with the raw results, error, cancelled flag and user
                // state.
                this.CustomerCashBackVoucherDetailListCompleted(this, new CustomerCashBackVoucherDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackKitFundDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCashBackKitFundDetailList(int iInvoieID, string strDealerCode) {
            // The parameter name iInvoieID is sent as the XML element name, so it must stay
            // spelled as it is to match what the service expects. This operation is offered only
            // in synchronous form, so it always blocks the calling thread.
            object[] results = this.Invoke("CustomerCashBackKitFundDetailList", new object[] {
                        iInvoieID,
                        strDealerCode});
            // The kit fund detail DataSet comes from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}

#pragma warning restore 1591
