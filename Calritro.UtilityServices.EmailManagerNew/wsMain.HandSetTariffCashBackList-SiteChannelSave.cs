#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// The first string is the SOAPAction header; Literal use with Wrapped parameters makes the
        /// body one element named after the operation in RequestNamespace, with one child element
        /// per parameter, and the reply is read from a matching Response element in
        /// ResponseNamespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandSetTariffCashBackList(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode) {
            // Invoke blocks until the reply arrives and throws a SoapException when the server
            // answers with a fault. The array is matched to this method's parameters by position,
            // so its order must keep matching the signature.
            object[] results = this.Invoke("HandSetTariffCashBackList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        strDealerCode});
            // The wrapped response carries only the return value, so results holds one element; a
            // nil or absent result element leaves null there, and the cast then passes null on
            // instead of throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with no userState; a Completed event raised for such a call cannot be
        /// matched to it by state, so overlapping calls made this way cannot be told apart.
        /// </summary>
        public void HandSetTariffCashBackListAsync(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode) {
            this.HandSetTariffCashBackListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call without blocking, and the outcome arrives only through
        /// HandSetTariffCashBackListCompleted. The base class tracks the pending call by userState
        /// and hands it back in the event args, so two calls pending at once need different states
        /// to be matched or cancelled separately.
        /// </summary>
        public void HandSetTariffCashBackListAsync(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode, object userState) {
            // The callback delegate is built once per instance, on the first asynchronous call of
            // this operation, and reused by every later one.
            if ((this.HandSetTariffCashBackListOperationCompleted == null)) {
                this.HandSetTariffCashBackListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCashBackListOperationCompleted);
            }
            // InvokeAsync captures the synchronization context of the calling thread, so the
            // completion callback is posted back to that context, for example the UI thread of a
            // forms application, rather than running on a pool thread.
            this.InvokeAsync("HandSetTariffCashBackList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        strDealerCode}, this.HandSetTariffCashBackListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after every finished call, whether it succeeded, failed or was cancelled; the base
        /// class passes an InvokeCompletedEventArgs as arg, which is why the cast below holds.
        /// </summary>
        private void OnHandSetTariffCashBackListOperationCompleted(object arg) {
            // With no subscriber the result, including any error, is dropped without notice.
            if ((this.HandSetTariffCashBackListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the typed args for
                // subscribers to read; an error travels in the args and is not thrown from here.
                this.HandSetTariffCashBackListCompleted(this, new HandSetTariffCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same wrapped literal binding as the list call above; only the action and the operation
        /// name differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffCashBackSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is written with its schema and as a DiffGram, so each row's state (added,
            // modified, deleted) and its original values reach the server together with the
            // current values.
            object[] results = this.Invoke("HandSetTariffCashBackSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The declared return is object, so the value is whatever the serializer builds from
            // an untyped element; callers need to check its runtime type before using it.
            return ((object)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState on to the full overload below.
        /// </summary>
        public void HandSetTariffCashBackSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.HandSetTariffCashBackSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns at once; the saved outcome reaches subscribers of
        /// HandSetTariffCashBackSaveCompleted on the caller's synchronization context.
        /// </summary>
        public void HandSetTariffCashBackSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy creation keeps a single callback for this operation across all calls on this
            // instance.
            if ((this.HandSetTariffCashBackSaveOperationCompleted == null)) {
                this.HandSetTariffCashBackSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCashBackSaveOperationCompleted);
            }
            // The argument order here must match the sync method's array and the signature,
            // because the base class maps them to the method's parameters by position.
            this.InvokeAsync("HandSetTariffCashBackSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.HandSetTariffCashBackSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires for success, failure and cancellation alike; subscribers tell them apart through
        /// Error and Cancelled.
        /// </summary>
        private void OnHandSetTariffCashBackSaveOperationCompleted(object arg) {
            if ((this.HandSetTariffCashBackSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Without a subscriber this line is skipped and the outcome of the save is lost.
                this.HandSetTariffCashBackSaveCompleted(this, new HandSetTariffCashBackSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Commission counterpart of the cash back list call; it adds iServiceProviderID between
        /// the tariff ID and the effective date.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffCommissionList(int iHandSetID, int iTarrifID, int iServiceProviderID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode) {
            // Seven arguments in the exact order of the signature; inserting or reordering a
            // parameter means changing this array, the Async array below and the server contract
            // together.
            object[] results = this.Invoke("HandsetTariffCommissionList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        iServiceProviderID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        strDealerCode});
            // The single result element is cast to DataSet; a missing result becomes null rather
            // than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Shortcut with a null userState, forwarding all seven arguments unchanged.
        /// </summary>
        public void HandsetTariffCommissionListAsync(int iHandSetID, int iTarrifID, int iServiceProviderID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode) {
            this.HandsetTariffCommissionListAsync(iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the same seven values are sent, and the DataSet is delivered through
        /// HandsetTariffCommissionListCompleted.
        /// </summary>
        public void HandsetTariffCommissionListAsync(int iHandSetID, int iTarrifID, int iServiceProviderID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, string strDealerCode, object userState) {
            // Note the lower-case s in Handset for this operation, which the action string, the
            // Invoke name, the field and the event all share.
            if ((this.HandsetTariffCommissionListOperationCompleted == null)) {
                this.HandsetTariffCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffCommissionListOperationCompleted);
            }
            // The operation name given here must equal the one in the sync call, since the base
            // class finds the method's SOAP metadata by that name.
            this.InvokeAsync("HandsetTariffCommissionList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        iServiceProviderID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        strDealerCode}, this.HandsetTariffCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// arg comes from the base class as InvokeCompletedEventArgs for this operation only,
        /// because the callback is bound to this handler alone.
        /// </summary>
        private void OnHandsetTariffCommissionListOperationCompleted(object arg) {
            if ((this.HandsetTariffCommissionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the raw results array; the DataSet sits at index zero of
                // Results.
                this.HandsetTariffCommissionListCompleted(this, new HandsetTariffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action is split over two literals that the compiler joins into one constant, so the
        /// SOAPAction sent is the full operation name ending in Synchronizing.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSaveForSynchroni" +
            "zing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffCommissionSaveForSynchronizing(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed DataSet and dealer code in the same order as the plain save
            // operations.
            object[] results = this.Invoke("HandSetTariffCommissionSaveForSynchronizing", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the untyped result as is; its runtime type depends on what the server puts
            // in the response element.
            return ((object)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void HandSetTariffCommissionSaveForSynchronizingAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.HandSetTariffCommissionSaveForSynchronizingAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form whose outcome is raised through
        /// HandSetTariffCommissionSaveForSynchronizingCompleted.
        /// </summary>
        public void HandSetTariffCommissionSaveForSynchronizingAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // First asynchronous call on this instance creates the delegate; later calls reuse it.
            if ((this.HandSetTariffCommissionSaveForSynchronizingOperationCompleted == null)) {
                this.HandSetTariffCommissionSaveForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCommissionSaveForSynchronizingOperationCompleted);
            }
            // userState is passed through to the base class, which returns it in the completion
            // args.
            this.InvokeAsync("HandSetTariffCommissionSaveForSynchronizing", new object[] {
                        dsChanges,
                        strDealerCode}, this.HandSetTariffCommissionSaveForSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised for each finished call; arg is the base class's InvokeCompletedEventArgs.
        /// </summary>
        private void OnHandSetTariffCommissionSaveForSynchronizingOperationCompleted(object arg) {
            if ((this.HandSetTariffCommissionSaveForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled reach the subscriber in the args instead of being thrown.
                this.HandSetTariffCommissionSaveForSynchronizingCompleted(this, new HandSetTariffCommissionSaveForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike the other saves, this one also sends bNewSupplier, between the DataSet and the
        /// dealer code, written as an xsd:boolean element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffCommissionSave(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            // Three arguments in signature order; the bool is boxed into the array and serialized
            // as true or false.
            object[] results = this.Invoke("HandSetTariffCommissionSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode});
            // The result is passed on as object without conversion.
            return ((object)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void HandSetTariffCommissionSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            this.HandSetTariffCommissionSaveAsync(dsChanges, bNewSupplier, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the commission save; the outcome arrives through
        /// HandSetTariffCommissionSaveCompleted.
        /// </summary>
        public void HandSetTariffCommissionSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode, object userState) {
            // One callback per instance for this operation, created on first use.
            if ((this.HandSetTariffCommissionSaveOperationCompleted == null)) {
                this.HandSetTariffCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCommissionSaveOperationCompleted);
            }
            // Same three values in the same order as the blocking call.
            this.InvokeAsync("HandSetTariffCommissionSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode}, this.HandSetTariffCommissionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when the call started.
        /// </summary>
        private void OnHandSetTariffCommissionSaveOperationCompleted(object arg) {
            if ((this.HandSetTariffCommissionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the four completion values into the typed args.
                this.HandSetTariffCommissionSaveCompleted(this, new HandSetTariffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The only operation here with a value-type result; it also sends iCountryID, which none
        /// of the list calls take.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool HandSetTariffCommissionDelete(int iHandSetID, int iTariffID, int iServiceProviderID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode) {
            // Six arguments in signature order; the parameter names, including iTariffID spelled
            // differently from the list calls' iTarrifID, become the element names on the wire.
            object[] results = this.Invoke("HandSetTariffCommissionDelete", new object[] {
                        iHandSetID,
                        iTariffID,
                        iServiceProviderID,
                        iCountryID,
                        dtEffectiveDate,
                        strDealerCode});
            // The result is unboxed straight to bool, so results[0] must hold a boxed bool.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void HandSetTariffCommissionDeleteAsync(int iHandSetID, int iTariffID, int iServiceProviderID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode) {
            this.HandSetTariffCommissionDeleteAsync(iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking delete; the bool outcome is read from
        /// HandSetTariffCommissionDeleteCompleted.
        /// </summary>
        public void HandSetTariffCommissionDeleteAsync(int iHandSetID, int iTariffID, int iServiceProviderID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode, object userState) {
            // Delegate created lazily once per instance.
            if ((this.HandSetTariffCommissionDeleteOperationCompleted == null)) {
                this.HandSetTariffCommissionDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCommissionDeleteOperationCompleted);
            }
            // Argument order matches the blocking call so both forms send identical requests.
            this.InvokeAsync("HandSetTariffCommissionDelete", new object[] {
                        iHandSetID,
                        iTariffID,
                        iServiceProviderID,
                        iCountryID,
                        dtEffectiveDate,
                        strDealerCode}, this.HandSetTariffCommissionDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised after the delete finishes, fails or is cancelled.
        /// </summary>
        private void OnHandSetTariffCommissionDeleteOperationCompleted(object arg) {
            if ((this.HandSetTariffCommissionDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool result stays inside Results in the args; it is not unboxed here.
                this.HandSetTariffCommissionDeleteCompleted(this, new HandSetTariffCommissionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Title lookup keyed by iTitleID plus the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TitleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TitleList(int iTitleID, string strDealerCode) {
            // Two arguments in signature order; their names become the request's child elements.
            object[] results = this.Invoke("TitleList", new object[] {
                        iTitleID,
                        strDealerCode});
            // The single result is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void TitleListAsync(int iTitleID, string strDealerCode) {
            this.TitleListAsync(iTitleID, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking title lookup, delivered through TitleListCompleted.
        /// </summary>
        public void TitleListAsync(int iTitleID, string strDealerCode, object userState) {
            // The callback is built once and reused for later calls.
            if ((this.TitleListOperationCompleted == null)) {
                this.TitleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTitleListOperationCompleted);
            }
            // The operation name must match the blocking call so the same SOAP metadata is used.
            this.InvokeAsync("TitleList", new object[] {
                        iTitleID,
                        strDealerCode}, this.TitleListOperationCompleted, userState);
        }

        /// <summary>
        /// Handler bound to this operation only, so arg always belongs to a TitleList call.
        /// </summary>
        private void OnTitleListOperationCompleted(object arg) {
            if ((this.TitleListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion values for subscribers.
                this.TitleListCompleted(this, new TitleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Unlike the handset-tariff saves, this save returns a DataSet rather than an untyped
        /// object.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TitleSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TitleSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges travels as schema plus DiffGram, keeping its row states.
            object[] results = this.Invoke("TitleSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Cast of the returned DataSet; null if the response carries none.
            return ((System.Data.DataSet)(results[0]));
        }

        public void TitleSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.TitleSaveAsync(dsChanges, strDealerCode, null);
        }

        public void TitleSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.TitleSaveOperationCompleted == null)) {
                this.TitleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTitleSaveOperationCompleted);
            }
            this.InvokeAsync("TitleSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.TitleSaveOperationCompleted, userState);
        }

        private void OnTitleSaveOperationCompleted(object arg) {
            if ((this.TitleSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TitleSaveCompleted(this, new TitleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The only operation here whose sole argument is the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteCategoryList(string strDealerCode) {
            // One-element argument array.
            object[] results = this.Invoke("SiteCategoryList", new object[] {
                        strDealerCode});
            // Cast of the single result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SiteCategoryListAsync(string strDealerCode) {
            this.SiteCategoryListAsync(strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking form delivering through SiteCategoryListCompleted.
        /// </summary>
        public void SiteCategoryListAsync(string strDealerCode, object userState) {
            if ((this.SiteCategoryListOperationCompleted == null)) {
                this.SiteCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteCategoryListOperationCompleted);
            }
            // userState goes to the base class and comes back in the args.
            this.InvokeAsync("SiteCategoryList", new object[] {
                        strDealerCode}, this.SiteCategoryListOperationCompleted, userState);
        }

        private void OnSiteCategoryListOperationCompleted(object arg) {
            if ((this.SiteCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed to subscribers in the args.
                this.SiteCategoryListCompleted(this, new SiteCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Site category save; same DataSet-plus-dealer-code shape as the title save.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Row states in dsChanges are carried by the DiffGram format.
            object[] results = this.Invoke("SiteCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returned DataSet is cast and handed back.
            return ((System.Data.DataSet)(results[0]));
        }

        public void SiteCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SiteCategorySaveAsync(dsChanges, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking save with its outcome raised through SiteCategorySaveCompleted.
        /// </summary>
        public void SiteCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SiteCategorySaveOperationCompleted == null)) {
                this.SiteCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteCategorySaveOperationCompleted);
            }
            // Same argument order as the blocking save.
            this.InvokeAsync("SiteCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SiteCategorySaveOperationCompleted, userState);
        }

        private void OnSiteCategorySaveOperationCompleted(object arg) {
            if ((this.SiteCategorySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SiteCategorySaveCompleted(this, new SiteCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same parameter list as SiteList below but a separate operation name and action, so the
        /// two reach different server methods.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveSiteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ActiveSiteList(int iSiteID, string strDealerCode) {
            // iSiteID and dealer code in signature order.
            object[] results = this.Invoke("ActiveSiteList", new object[] {
                        iSiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }

        public void ActiveSiteListAsync(int iSiteID, string strDealerCode) {
            this.ActiveSiteListAsync(iSiteID, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking form delivering through ActiveSiteListCompleted.
        /// </summary>
        public void ActiveSiteListAsync(int iSiteID, string strDealerCode, object userState) {
            if ((this.ActiveSiteListOperationCompleted == null)) {
                this.ActiveSiteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActiveSiteListOperationCompleted);
            }
            // Operation name matches the blocking call.
            this.InvokeAsync("ActiveSiteList", new object[] {
                        iSiteID,
                        strDealerCode}, this.ActiveSiteListOperationCompleted, userState);
        }

        private void OnActiveSiteListOperationCompleted(object arg) {
            if ((this.ActiveSiteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActiveSiteListCompleted(this, new ActiveSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Site lookup with the same two parameters as the active-site call.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteList(int iSiteID, string strDealerCode) {
            // Arguments in signature order.
            object[] results = this.Invoke("SiteList", new object[] {
                        iSiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }

        public void SiteListAsync(int iSiteID, string strDealerCode) {
            this.SiteListAsync(iSiteID, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking form delivering through SiteListCompleted.
        /// </summary>
        public void SiteListAsync(int iSiteID, string strDealerCode, object userState) {
            if ((this.SiteListOperationCompleted == null)) {
                this.SiteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteListOperationCompleted);
            }
            // userState is passed through unchanged.
            this.InvokeAsync("SiteList", new object[] {
                        iSiteID,
                        strDealerCode}, this.SiteListOperationCompleted, userState);
        }

        private void OnSiteListOperationCompleted(object arg) {
            if ((this.SiteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SiteListCompleted(this, new SiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Integration lookup for one site, with the same two parameters again.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteIntegrationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteIntegrationList(int iSiteID, string strDealerCode) {
            // Arguments in signature order.
            object[] results = this.Invoke("SiteIntegrationList", new object[] {
                        iSiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }

        public void SiteIntegrationListAsync(int iSiteID, string strDealerCode) {
            this.SiteIntegrationListAsync(iSiteID, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking form delivering through SiteIntegrationListCompleted.
        /// </summary>
        public void SiteIntegrationListAsync(int iSiteID, string strDealerCode, object userState) {
            if ((this.SiteIntegrationListOperationCompleted == null)) {
                this.SiteIntegrationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteIntegrationListOperationCompleted);
            }
            // Same arguments as the blocking form.
            this.InvokeAsync("SiteIntegrationList", new object[] {
                        iSiteID,
                        strDealerCode}, this.SiteIntegrationListOperationCompleted, userState);
        }

        private void OnSiteIntegrationListOperationCompleted(object arg) {
            if ((this.SiteIntegrationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SiteIntegrationListCompleted(this, new SiteIntegrationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The parameter is named SiteID without the i prefix used elsewhere; with wrapped literal
        /// binding that name is the request element name, so renaming it changes what the server
        /// receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteDefultList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteDefultList(int SiteID, string strDealerCode) {
            // Two arguments in signature order.
            object[] results = this.Invoke("SiteDefultList", new object[] {
                        SiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }

        public void SiteDefultListAsync(int SiteID, string strDealerCode) {
            this.SiteDefultListAsync(SiteID, strDealerCode, null);
        }

        /// <summary>
        /// Non-blocking form delivering through SiteDefultListCompleted.
        /// </summary>
        public void SiteDefultListAsync(int SiteID, string strDealerCode, object userState) {
            if ((this.SiteDefultListOperationCompleted == null)) {
                this.SiteDefultListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteDefultListOperationCompleted);
            }
            // The operation name, spelled as in the action string, must match the blocking call.
            this.InvokeAsync("SiteDefultList", new object[] {
                        SiteID,
                        strDealerCode}, this.SiteDefultListOperationCompleted, userState);
        }

        private void OnSiteDefultListOperationCompleted(object arg) {
            if ((this.SiteDefultListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SiteDefultListCompleted(this, new SiteDefultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Three-argument channel lookup; a four-argument overload follows.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteChannelList(int iSiteID, int iChannelID, string strDealerCode) {
            // Site ID, channel ID and dealer code in signature order.
            object[] results = this.Invoke("SiteChannelList", new object[] {
                        iSiteID,
                        iChannelID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SiteChannelListAsync(int iSiteID, int iChannelID, string strDealerCode) {
            this.SiteChannelListAsync(iSiteID, iChannelID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the three-argument lookup, delivered through
        /// SiteChannelListCompleted.
        /// </summary>
        public void SiteChannelListAsync(int iSiteID, int iChannelID, string strDealerCode, object userState) {
            if ((this.SiteChannelListOperationCompleted == null)) {
                this.SiteChannelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteChannelListOperationCompleted);
            }
            // The three-argument operation name; the four-argument overload uses a different one.
            this.InvokeAsync("SiteChannelList", new object[] {
                        iSiteID,
                        iChannelID,
                        strDealerCode}, this.SiteChannelListOperationCompleted, userState);
        }
        
        private void OnSiteChannelListOperationCompleted(object arg) {
            if ((this.SiteChannelListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SiteChannelListCompleted(this, new SiteChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName lets the two C# overloads of SiteChannelList coexist, because the base class
        /// looks methods up by this message name; RequestElementName, ResponseElementName and the
        /// action still put AllSiteChannelList on the wire.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SiteChannelList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AllSiteChannelList", RequestElementName="AllSiteChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="AllSiteChannelListResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("AllSiteChannelListResult")]
        public System.Data.DataSet SiteChannelList(int iSiteID, int iChannelID, string strDealerCode, int iAllChannel) {
            // Must be the MessageName above, not the C# method name, or the base class would
            // resolve the three-argument overload and its message.
            object[] results = this.Invoke("SiteChannelList1", new object[] {
                        iSiteID,
                        iChannelID,
                        strDealerCode,
                        iAllChannel});
            // The return attribute names the result element AllSiteChannelListResult; its content
            // is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Async members carry the 1 suffix because C# cannot tell them from the three-argument
        /// ones by name alone.
        /// </summary>
        public void SiteChannelList1Async(int iSiteID, int iChannelID, string strDealerCode, int iAllChannel) {
            this.SiteChannelList1Async(iSiteID, iChannelID, strDealerCode, iAllChannel, null);
        }
        
        /// <summary>
        /// Non-blocking four-argument lookup, delivered through SiteChannelList1Completed.
        /// </summary>
        public void SiteChannelList1Async(int iSiteID, int iChannelID, string strDealerCode, int iAllChannel, object userState) {
            // Its own callback field, kept apart from the three-argument operation's.
            if ((this.SiteChannelList1OperationCompleted == null)) {
                this.SiteChannelList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteChannelList1OperationCompleted);
            }
            // Four arguments in signature order, sent under the SiteChannelList1 message.
            this.InvokeAsync("SiteChannelList1", new object[] {
                        iSiteID,
                        iChannelID,
                        strDealerCode,
                        iAllChannel}, this.SiteChannelList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Bound only to the four-argument operation.
        /// </summary>
        private void OnSiteChannelList1OperationCompleted(object arg) {
            if ((this.SiteChannelList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion values in the 1-suffixed args type.
                this.SiteChannelList1Completed(this, new SiteChannelList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Site channel save; same shape as the other DataSet saves.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteChannelSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized as schema plus DiffGram.
            object[] results = this.Invoke("SiteChannelSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returned DataSet is cast and handed back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SiteChannelSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SiteChannelSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking save delivering through SiteChannelSaveCompleted.
        /// </summary>
        public void SiteChannelSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SiteChannelSaveOperationCompleted == null)) {
                this.SiteChannelSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteChannelSaveOperationCompleted);
            }
            // Same argument order as the blocking save.
            this.InvokeAsync("SiteChannelSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SiteChannelSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured context after the save ends in success, failure or cancellation.
        /// </summary>
        private void OnSiteChannelSaveOperationCompleted(object arg) {
            if ((this.SiteChannelSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the completion values to subscribers in the typed args.
                this.SiteChannelSaveCompleted(this, new SiteChannelSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
