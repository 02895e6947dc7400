/*
 * Wraps remote SOAP operations for sales returns, sales reports, return and clawback reason lists,
 * sale notes, pipeline figures and gross-profit indicators, so callers can run each one as a
 * blocking call or in the background. A blocking wrapper packs its arguments, in declared order,
 * into an object array, passes it with the operation name to the base class's Invoke, and casts
 * the first reply value. A background call runs through two overloads: the shorter passes a null
 * user state to the longer, which builds the completion delegate once and starts InvokeAsync. On
 * reply, a private handler raises the typed completion event.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts SaleReturnsSearchByte in the background without a user state and returns once the
        /// request is queued, so its outcome is seen only through SaleReturnsSearchByteCompleted.
        /// </summary>
        public void SaleReturnsSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode) {
            // The trailing null is the user state, so this call cannot be told apart from other
            // pending calls in the completion event, nor singled out with CancelAsync.
            this.SaleReturnsSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode, null);
        }

        /// <remarks/>
        public void SaleReturnsSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode, object userState) {
            // The delegate is built on the first background call and kept in the field, so later
            // calls reuse one callback instead of allocating a new one each time.
            if ((this.SaleReturnsSearchByteOperationCompleted == null)) {
                // The callback wraps the private handler below, and InvokeAsync runs it through
                // the synchronization context that was current when the call began, so a UI caller
                // gets the event on its own thread.
                this.SaleReturnsSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnsSearchByteOperationCompleted);
            }
            // The base class pairs these eighteen values with the operation's parameters by
            // position, so order and count must match the declaration: sSaleOrderRef is index 0,
            // iChannelID index 15 and strDealerCode index 17. Pending calls are tracked by
            // userState so that CancelAsync(userState) can find them.
            this.InvokeAsync("SaleReturnsSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        bShowAll,
                        bSalesearchCall,
                        bRetailReturn,
                        iChannelID,
                        bStartWith,
                        strDealerCode}, this.SaleReturnsSearchByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a background SaleReturnsSearchByte call ends, whether it succeeded, failed or
        /// was cancelled; arg holds the base class's generic completion data.
        /// </summary>
        private void OnSaleReturnsSearchByteOperationCompleted(object arg) {
            // With no subscriber the reply is dropped, and so is any error it carries, without
            // notice.
            if ((this.SaleReturnsSearchByteCompleted != null)) {
                // InvokeAsync passes its callback an InvokeCompletedEventArgs, so this cast holds.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results holds the raw reply values, Error any fault or transport exception,
                // Cancelled whether CancelAsync stopped the call, and UserState the value given at
                // the start; all four are handed on unchanged.
                this.SaleReturnsSearchByteCompleted(this, new SaleReturnsSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleExchangeTrackableItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleExchangeTrackableItemList(string strDealerCode) {
            // Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and
            // a transport failure as a WebException, and neither is caught here. The only
            // argument, strDealerCode, sits at index 0.
            object[] results = this.Invoke("SaleExchangeTrackableItemList", new object[] {
                        strDealerCode});
            // The operation's return value is the first element of the reply array; the DataSet is
            // a fresh object built from the reply XML, and a null value passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleExchangeTrackableItemListAsync(string strDealerCode) {
            // Forwards with a null user state, so the result reaches callers only through
            // SaleExchangeTrackableItemListCompleted.
            this.SaleExchangeTrackableItemListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleExchangeTrackableItemListAsync(string strDealerCode, object userState) {
            // The completion delegate is created once per instance and reused by later calls to
            // this operation.
            if ((this.SaleExchangeTrackableItemListOperationCompleted == null)) {
                // Binds the handler below, which converts the generic completion data into
                // SaleExchangeTrackableItemListCompletedEventArgs.
                this.SaleExchangeTrackableItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleExchangeTrackableItemListOperationCompleted);
            }
            // A one-element array holds strDealerCode; the callback field set just above must be
            // non-null here, which the preceding check ensures.
            this.InvokeAsync("SaleExchangeTrackableItemList", new object[] {
                        strDealerCode}, this.SaleExchangeTrackableItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called through the saved delegate after a background SaleExchangeTrackableItemList call
        /// ends.
        /// </summary>
        private void OnSaleExchangeTrackableItemListOperationCompleted(object arg) {
            // Without a subscriber nothing is raised and the reply is discarded.
            if ((this.SaleExchangeTrackableItemListCompleted != null)) {
                // The base class supplies InvokeCompletedEventArgs to this callback, so the cast
                // cannot fail.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // If the call failed, Error is set and Results holds no usable DataSet, so
                // subscribers must check Error before reading the result.
                this.SaleExchangeTrackableItemListCompleted(this, new SaleExchangeTrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSaleReturnNonTrackableCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnSaleReturnNonTrackableCheck(int iSaleOrderDetailID, string strDealerCode) {
            // Two values in declared order: iSaleOrderDetailID at index 0 and strDealerCode at
            // index 1; swapping them would send an int where the service expects a string.
            object[] results = this.Invoke("SaleReturnSaleReturnNonTrackableCheck", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode});
            // The DataSet is read from the first reply value; the check's outcome is whatever data
            // the service puts in it, and this wrapper does not inspect it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnSaleReturnNonTrackableCheckAsync(int iSaleOrderDetailID, string strDealerCode) {
            // Null user state; only SaleReturnSaleReturnNonTrackableCheckCompleted reports the
            // outcome.
            this.SaleReturnSaleReturnNonTrackableCheckAsync(iSaleOrderDetailID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnSaleReturnNonTrackableCheckAsync(int iSaleOrderDetailID, string strDealerCode, object userState) {
            // Lazily creates the callback for this operation, as the other background wrappers do
            // for theirs.
            if ((this.SaleReturnSaleReturnNonTrackableCheckOperationCompleted == null)) {
                // Each operation has its own delegate field and handler, so completions of
                // different operations never share an event.
                this.SaleReturnSaleReturnNonTrackableCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSaleReturnNonTrackableCheckOperationCompleted);
            }
            // The arguments keep the same positions as in the blocking call: detail id first, then
            // strDealerCode.
            this.InvokeAsync("SaleReturnSaleReturnNonTrackableCheck", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode}, this.SaleReturnSaleReturnNonTrackableCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished background non-trackable checks.
        /// </summary>
        private void OnSaleReturnSaleReturnNonTrackableCheckOperationCompleted(object arg) {
            // Skips the work when no one listens.
            if ((this.SaleReturnSaleReturnNonTrackableCheckCompleted != null)) {
                // Casts to the completion type that InvokeAsync hands to its callbacks.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results together with the error, the cancellation flag and the
                // caller's user state in the typed event argument.
                this.SaleReturnSaleReturnNonTrackableCheckCompleted(this, new SaleReturnSaleReturnNonTrackableCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleAnalysisReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleAnalysisReport(System.DateTime DateFrom, System.DateTime DateTo, int intChannel, int intSite, int intEmployee, int intDepartment, int intCategory, bool bConReturn, int ReturnsOnly, int miLogedInEmployeeID, string strDealerCode) {
            // Eleven values go out in declared order. DateFrom and DateTo are indexes 0 and 1, and
            // strDealerCode is index 10. ReturnsOnly at index 8 is an int, while bConReturn at
            // index 7 is a bool. Each DateTime is written as xsd:dateTime, whose text depends on
            // its Kind: Utc values carry Z, Local values carry the machine's offset, and
            // Unspecified values carry none.
            object[] results = this.Invoke("SaleAnalysisReport", new object[] {
                        DateFrom,
                        DateTo,
                        intChannel,
                        intSite,
                        intEmployee,
                        intDepartment,
                        intCategory,
                        bConReturn,
                        ReturnsOnly,
                        miLogedInEmployeeID,
                        strDealerCode});
            // The report comes back as the first reply value, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleAnalysisReportAsync(System.DateTime DateFrom, System.DateTime DateTo, int intChannel, int intSite, int intEmployee, int intDepartment, int intCategory, bool bConReturn, int ReturnsOnly, int miLogedInEmployeeID, string strDealerCode) {
            // Forwards all eleven filters unchanged, plus a null user state.
            this.SaleAnalysisReportAsync(DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleAnalysisReportAsync(System.DateTime DateFrom, System.DateTime DateTo, int intChannel, int intSite, int intEmployee, int intDepartment, int intCategory, bool bConReturn, int ReturnsOnly, int miLogedInEmployeeID, string strDealerCode, object userState) {
            // Builds the report's completion delegate only on the first background request.
            if ((this.SaleAnalysisReportOperationCompleted == null)) {
                // The handler raises SaleAnalysisReportCompleted.
                this.SaleAnalysisReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleAnalysisReportOperationCompleted);
            }
            // The order must match the blocking call exactly, since position, not name, decides
            // which parameter each value fills.
            this.InvokeAsync("SaleAnalysisReport", new object[] {
                        DateFrom,
                        DateTo,
                        intChannel,
                        intSite,
                        intEmployee,
                        intDepartment,
                        intCategory,
                        bConReturn,
                        ReturnsOnly,
                        miLogedInEmployeeID,
                        strDealerCode}, this.SaleAnalysisReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after a background SaleAnalysisReport finishes or fails.
        /// </summary>
        private void OnSaleAnalysisReportOperationCompleted(object arg) {
            // Unsubscribed completions are silently ignored.
            if ((this.SaleAnalysisReportCompleted != null)) {
                // The generic completion data is recast to its concrete type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The report DataSet stays inside Results until a subscriber reads it through the
                // typed argument.
                this.SaleAnalysisReportCompleted(this, new SaleAnalysisReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateSaleNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object UpdateSaleNote(int SaleOrderID, string Note, string InternalNote, string DeliveryInstruction, string OrderValidationNote, string strDealerCode, string WarrantyNotes) {
            // Seven values: SaleOrderID at index 0, then four note strings, then strDealerCode at
            // index 5 and WarrantyNotes at index 6. The two trailing strings have different
            // meanings, so their order must not change.
            object[] results = this.Invoke("UpdateSaleNote", new object[] {
                        SaleOrderID,
                        Note,
                        InternalNote,
                        DeliveryInstruction,
                        OrderValidationNote,
                        strDealerCode,
                        WarrantyNotes});
            // The first reply value is returned as-is, with no cast, so callers get whatever
            // object the deserializer produced and must test its type themselves.
            return results[0];
        }
        
        /// <remarks/>
        public void UpdateSaleNoteAsync(int SaleOrderID, string Note, string InternalNote, string DeliveryInstruction, string OrderValidationNote, string strDealerCode, string WarrantyNotes) {
            // Passes the seven note fields through with a null user state.
            this.UpdateSaleNoteAsync(SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes, null);
        }
        
        /// <remarks/>
        public void UpdateSaleNoteAsync(int SaleOrderID, string Note, string InternalNote, string DeliveryInstruction, string OrderValidationNote, string strDealerCode, string WarrantyNotes, object userState) {
            // First use of UpdateSaleNoteAsync on this instance creates the callback; later uses
            // reuse it.
            if ((this.UpdateSaleNoteOperationCompleted == null)) {
                // Points the callback at OnUpdateSaleNoteOperationCompleted.
                this.UpdateSaleNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateSaleNoteOperationCompleted);
            }
            // Same seven-value layout as the blocking UpdateSaleNote, with WarrantyNotes last.
            this.InvokeAsync("UpdateSaleNote", new object[] {
                        SaleOrderID,
                        Note,
                        InternalNote,
                        DeliveryInstruction,
                        OrderValidationNote,
                        strDealerCode,
                        WarrantyNotes}, this.UpdateSaleNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for background note updates.
        /// </summary>
        private void OnUpdateSaleNoteOperationCompleted(object arg) {
            // Raises nothing if UpdateSaleNoteCompleted has no handlers.
            if ((this.UpdateSaleNoteCompleted != null)) {
                // Cast to the data InvokeAsync provides.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the untyped reply value inside
                // UpdateSaleNoteCompletedEventArgs.
                this.UpdateSaleNoteCompleted(this, new UpdateSaleNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReasonList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReturnReasonList(int iReturnReasonID, string strDealerCode) {
            // iReturnReasonID goes at index 0 and strDealerCode at index 1; how the service treats
            // a given id value is decided on its side, not here.
            object[] results = this.Invoke("ReturnReasonList", new object[] {
                        iReturnReasonID,
                        strDealerCode});
            // Casts the first reply value to DataSet; a null reply value becomes null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReturnReasonListAsync(int iReturnReasonID, string strDealerCode) {
            // Null user state; the list arrives through ReturnReasonListCompleted.
            this.ReturnReasonListAsync(iReturnReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReturnReasonListAsync(int iReturnReasonID, string strDealerCode, object userState) {
            // Lazily set up, once per instance.
            if ((this.ReturnReasonListOperationCompleted == null)) {
                // Binds OnReturnReasonListOperationCompleted.
                this.ReturnReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnReasonListOperationCompleted);
            }
            // The two-value array mirrors the blocking ReturnReasonList call.
            this.InvokeAsync("ReturnReasonList", new object[] {
                        iReturnReasonID,
                        strDealerCode}, this.ReturnReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked when a background return-reason lookup ends.
        /// </summary>
        private void OnReturnReasonListOperationCompleted(object arg) {
            // No subscriber, no event.
            if ((this.ReturnReasonListCompleted != null)) {
                // Concrete completion data from the base class.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed event carrying the list, or the error that replaced it.
                this.ReturnReasonListCompleted(this, new ReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReasonSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ReturnReasonSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized in full, with its schema and row states, and goes at index
            // 0; strDealerCode goes at index 1.
            object[] results = this.Invoke("ReturnReasonSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the first reply value to bool; if the reply carried no value, the unboxing
            // throws a NullReferenceException rather than returning false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ReturnReasonSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the DataSet and dealer code with a null user state.
            this.ReturnReasonSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReturnReasonSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the save callback on first use.
            if ((this.ReturnReasonSaveOperationCompleted == null)) {
                // Its handler raises ReturnReasonSaveCompleted.
                this.ReturnReasonSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnReasonSaveOperationCompleted);
            }
            // The DataSet is sent as passed, so any edits made to it after this call returns may
            // race with its serialization on the background request.
            this.InvokeAsync("ReturnReasonSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ReturnReasonSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles the end of a background return-reason save.
        /// </summary>
        private void OnReturnReasonSaveOperationCompleted(object arg) {
            // Discards the outcome if nobody subscribed.
            if ((this.ReturnReasonSaveCompleted != null)) {
                // Recast of the completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool outcome travels in Results, and failures travel in Error.
                this.ReturnReasonSaveCompleted(this, new ReturnReasonSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClawbackReasonList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClawbackReasonList(int iClawbackReasonID, string strDealerCode) {
            // iClawbackReasonID at index 0 and strDealerCode at index 1, the same layout as
            // ReturnReasonList.
            object[] results = this.Invoke("ClawbackReasonList", new object[] {
                        iClawbackReasonID,
                        strDealerCode});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ClawbackReasonListAsync(int iClawbackReasonID, string strDealerCode) {
            // Null user state; the result comes through ClawbackReasonListCompleted.
            this.ClawbackReasonListAsync(iClawbackReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ClawbackReasonListAsync(int iClawbackReasonID, string strDealerCode, object userState) {
            // One-time delegate setup for this operation.
            if ((this.ClawbackReasonListOperationCompleted == null)) {
                // Routes completions to OnClawbackReasonListOperationCompleted.
                this.ClawbackReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClawbackReasonListOperationCompleted);
            }
            // Same two values, same order, as the blocking call.
            this.InvokeAsync("ClawbackReasonList", new object[] {
                        iClawbackReasonID,
                        strDealerCode}, this.ClawbackReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for background clawback-reason lookups.
        /// </summary>
        private void OnClawbackReasonListOperationCompleted(object arg) {
            // Skipped when there are no subscribers.
            if ((this.ClawbackReasonListCompleted != null)) {
                // Cast to the base class's completion type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Packs results, error, cancellation and user state for subscribers.
                this.ClawbackReasonListCompleted(this, new ClawbackReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClawbackReasonSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ClawbackReasonSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the whole DataSet with its row states at index 0 and the dealer code at index
            // 1.
            object[] results = this.Invoke("ClawbackReasonSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the reply to bool; a missing value throws here instead of yielding false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ClawbackReasonSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null user state.
            this.ClawbackReasonSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ClawbackReasonSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the save callback once.
            if ((this.ClawbackReasonSaveOperationCompleted == null)) {
                // Handler raises ClawbackReasonSaveCompleted.
                this.ClawbackReasonSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClawbackReasonSaveOperationCompleted);
            }
            // The argument layout matches ClawbackReasonSave.
            this.InvokeAsync("ClawbackReasonSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ClawbackReasonSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a background clawback-reason save ends.
        /// </summary>
        private void OnClawbackReasonSaveOperationCompleted(object arg) {
            // No handlers, nothing raised.
            if ((this.ClawbackReasonSaveCompleted != null)) {
                // Recast of the completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The boolean outcome or the error goes to subscribers.
                this.ClawbackReasonSaveCompleted(this, new ClawbackReasonSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalePipeLineSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SalePipeLineSearch(int ChannelID, bool UseDealerPriceasCost, bool WithDetail, string DealerCode, bool allownonStaffCommission) {
            // Five values: ChannelID, UseDealerPriceasCost, WithDetail, DealerCode and
            // allownonStaffCommission, at indexes 0 to 4. Three of them are bools, so a reordering
            // among them would still compile but would set the wrong flags.
            object[] results = this.Invoke("SalePipeLineSearch", new object[] {
                        ChannelID,
                        UseDealerPriceasCost,
                        WithDetail,
                        DealerCode,
                        allownonStaffCommission});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SalePipeLineSearchAsync(int ChannelID, bool UseDealerPriceasCost, bool WithDetail, string DealerCode, bool allownonStaffCommission) {
            // Passes the five search values and a null user state.
            this.SalePipeLineSearchAsync(ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission, null);
        }
        
        /// <remarks/>
        public void SalePipeLineSearchAsync(int ChannelID, bool UseDealerPriceasCost, bool WithDetail, string DealerCode, bool allownonStaffCommission, object userState) {
            // Lazy, once-only creation of the pipeline-search callback.
            if ((this.SalePipeLineSearchOperationCompleted == null)) {
                // Handler raises SalePipeLineSearchCompleted.
                this.SalePipeLineSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSalePipeLineSearchOperationCompleted);
            }
            // The same positional layout as the blocking call, with the flags in identical order.
            this.InvokeAsync("SalePipeLineSearch", new object[] {
                        ChannelID,
                        UseDealerPriceasCost,
                        WithDetail,
                        DealerCode,
                        allownonStaffCommission}, this.SalePipeLineSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles a finished background pipeline search.
        /// </summary>
        private void OnSalePipeLineSearchOperationCompleted(object arg) {
            // Does nothing when unsubscribed.
            if ((this.SalePipeLineSearchCompleted != null)) {
                // Concrete completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the search DataSet, or the error, to subscribers.
                this.SalePipeLineSearchCompleted(this, new SalePipeLineSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalePipeLineDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SalePipeLineDetail(int DetailType, int ChannelID, int EmployeeID, bool UseDealerPriceasCost, string DealerCode, bool allownonStaffCommission) {
            // Six values: DetailType at 0, ChannelID at 1, EmployeeID at 2, UseDealerPriceasCost
            // at 3, DealerCode at 4 and allownonStaffCommission at 5. The first three are all
            // ints, so mixing them up would not be caught when compiling.
            object[] results = this.Invoke("SalePipeLineDetail", new object[] {
                        DetailType,
                        ChannelID,
                        EmployeeID,
                        UseDealerPriceasCost,
                        DealerCode,
                        allownonStaffCommission});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SalePipeLineDetailAsync(int DetailType, int ChannelID, int EmployeeID, bool UseDealerPriceasCost, string DealerCode, bool allownonStaffCommission) {
            // Null user state is appended to the six values.
            this.SalePipeLineDetailAsync(DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission, null);
        }
        
        /// <remarks/>
        public void SalePipeLineDetailAsync(int DetailType, int ChannelID, int EmployeeID, bool UseDealerPriceasCost, string DealerCode, bool allownonStaffCommission, object userState) {
            // One-time delegate creation for pipeline detail.
            if ((this.SalePipeLineDetailOperationCompleted == null)) {
                // Bound to OnSalePipeLineDetailOperationCompleted.
                this.SalePipeLineDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSalePipeLineDetailOperationCompleted);
            }
            // Keeps the int, int, int, bool, string, bool order of the blocking call.
            this.InvokeAsync("SalePipeLineDetail", new object[] {
                        DetailType,
                        ChannelID,
                        EmployeeID,
                        UseDealerPriceasCost,
                        DealerCode,
                        allownonStaffCommission}, this.SalePipeLineDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when a background pipeline-detail request ends.
        /// </summary>
        private void OnSalePipeLineDetailOperationCompleted(object arg) {
            // Skips raising the event with no listeners.
            if ((this.SalePipeLineDetailCompleted != null)) {
                // Cast to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed argument carries the detail DataSet or the failure.
                this.SalePipeLineDetailCompleted(this, new SalePipeLineDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffHandsetReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TariffHandsetReport(System.DateTime FromDate, System.DateTime ToDate, int SiteID, int RegionID, int HandsetID, int TariffID, string strDealerCode) {
            // FromDate and ToDate go at indexes 0 and 1 and are written according to their
            // DateTime Kind. SiteID, RegionID, HandsetID and TariffID, at 2 to 5, are all ints, so
            // their order matters. strDealerCode is last, at index 6.
            object[] results = this.Invoke("TariffHandsetReport", new object[] {
                        FromDate,
                        ToDate,
                        SiteID,
                        RegionID,
                        HandsetID,
                        TariffID,
                        strDealerCode});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TariffHandsetReportAsync(System.DateTime FromDate, System.DateTime ToDate, int SiteID, int RegionID, int HandsetID, int TariffID, string strDealerCode) {
            // Forwards the seven report values with a null user state.
            this.TariffHandsetReportAsync(FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TariffHandsetReportAsync(System.DateTime FromDate, System.DateTime ToDate, int SiteID, int RegionID, int HandsetID, int TariffID, string strDealerCode, object userState) {
            // Creates the report callback on first background use.
            if ((this.TariffHandsetReportOperationCompleted == null)) {
                // Handler raises TariffHandsetReportCompleted.
                this.TariffHandsetReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTariffHandsetReportOperationCompleted);
            }
            // The seven values in the order of the blocking call.
            this.InvokeAsync("TariffHandsetReport", new object[] {
                        FromDate,
                        ToDate,
                        SiteID,
                        RegionID,
                        HandsetID,
                        TariffID,
                        strDealerCode}, this.TariffHandsetReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a background tariff-handset report finishes.
        /// </summary>
        private void OnTariffHandsetReportOperationCompleted(object arg) {
            // Ignored if nobody subscribed.
            if ((this.TariffHandsetReportCompleted != null)) {
                // Recast of the completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the report or the error to subscribers.
                this.TariffHandsetReportCompleted(this, new TariffHandsetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPCalculate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool GPCalculate(int intChannelID, int intSiteID, int intEmployeeID, System.DateTime dtSaleDate, string strDealerCode) {
            // Five values: channel, site and employee ids at 0 to 2, dtSaleDate at 3 and
            // strDealerCode at 4. The three ints must keep this order.
            object[] results = this.Invoke("GPCalculate", new object[] {
                        intChannelID,
                        intSiteID,
                        intEmployeeID,
                        dtSaleDate,
                        strDealerCode});
            // Unboxes the reply to bool; an absent value throws rather than reading as false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void GPCalculateAsync(int intChannelID, int intSiteID, int intEmployeeID, System.DateTime dtSaleDate, string strDealerCode) {
            // Null user state; the outcome arrives through GPCalculateCompleted.
            this.GPCalculateAsync(intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GPCalculateAsync(int intChannelID, int intSiteID, int intEmployeeID, System.DateTime dtSaleDate, string strDealerCode, object userState) {
            // The callback is created once and reused.
            if ((this.GPCalculateOperationCompleted == null)) {
                // Routes to OnGPCalculateOperationCompleted.
                this.GPCalculateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGPCalculateOperationCompleted);
            }
            // Same layout as GPCalculate, with the date at index 3.
            this.InvokeAsync("GPCalculate", new object[] {
                        intChannelID,
                        intSiteID,
                        intEmployeeID,
                        dtSaleDate,
                        strDealerCode}, this.GPCalculateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles a finished background GP calculation.
        /// </summary>
        private void OnGPCalculateOperationCompleted(object arg) {
            // No subscribers, no event.
            if ((this.GPCalculateCompleted != null)) {
                // Concrete completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool outcome and any error go to subscribers together.
                this.GPCalculateCompleted(this, new GPCalculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForCompanyList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GPKeyIndicatorsForCompanyList(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Four values: dtDateFor at 0, intChannelID at 1, LoggingEmpID at 2 and strDealerCode
            // at 3.
            object[] results = this.Invoke("GPKeyIndicatorsForCompanyList", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GPKeyIndicatorsForCompanyListAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Forwards with a null user state.
            this.GPKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GPKeyIndicatorsForCompanyListAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode, object userState) {
            // Creates the company-list callback once.
            if ((this.GPKeyIndicatorsForCompanyListOperationCompleted == null)) {
                // Handler raises GPKeyIndicatorsForCompanyListCompleted.
                this.GPKeyIndicatorsForCompanyListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGPKeyIndicatorsForCompanyListOperationCompleted);
            }
            // The four values in the blocking call's order.
            this.InvokeAsync("GPKeyIndicatorsForCompanyList", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode}, this.GPKeyIndicatorsForCompanyListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a background company-level indicator request ends.
        /// </summary>
        private void OnGPKeyIndicatorsForCompanyListOperationCompleted(object arg) {
            // Skipped without listeners.
            if ((this.GPKeyIndicatorsForCompanyListCompleted != null)) {
                // Cast to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed argument carries the DataSet or the error.
                this.GPKeyIndicatorsForCompanyListCompleted(this, new GPKeyIndicatorsForCompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForSiteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GPKeyIndicatorsForSiteList(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            // Like the company-level call, with intSiteID added at index 2, which moves
            // LoggingEmpID to 3 and strDealerCode to 4.
            object[] results = this.Invoke("GPKeyIndicatorsForSiteList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode});
            // First reply value cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GPKeyIndicatorsForSiteListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            // Forwards the five values with a null user state.
            this.GPKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GPKeyIndicatorsForSiteListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode, object userState) {
            // One-time callback creation for the site-level list.
            if ((this.GPKeyIndicatorsForSiteListOperationCompleted == null)) {
                // Handler raises GPKeyIndicatorsForSiteListCompleted.
                this.GPKeyIndicatorsForSiteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGPKeyIndicatorsForSiteListOperationCompleted);
            }
            // Five values in the same positions as GPKeyIndicatorsForSiteList.
            this.InvokeAsync("GPKeyIndicatorsForSiteList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode}, this.GPKeyIndicatorsForSiteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when a background site-level indicator request ends.
        /// </summary>
        private void OnGPKeyIndicatorsForSiteListOperationCompleted(object arg) {
            // Nothing is raised if there are no subscribers.
            if ((this.GPKeyIndicatorsForSiteListCompleted != null)) {
                // Recast of the generic completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the site indicators, or the failure, along with the caller's user
                // state.
                this.GPKeyIndicatorsForSiteListCompleted(this, new GPKeyIndicatorsForSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
