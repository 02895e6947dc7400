/*
 * Turns a set of remote SOAP operations into ordinary .NET calls, each of which sends a dealer
 * code with its own arguments and gets back a string, int, bool, DataSet or byte array. Each
 * synchronous method puts its arguments into an object array, passes it to the base Invoke, and
 * casts the first result slot to its declared type. The asynchronous methods all follow one
 * pattern. A per-operation SendOrPostCallback field, created on first use, routes InvokeAsync
 * completion to a private handler, which raises the matching Completed event with typed event
 * arguments. Shorter overloads pass a null userState to the full overload, so every asynchronous
 * path ends up in the same place.
 */
namespace Calritro.PDFGenarator.ws {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Starts the print-select call without blocking. The result comes back later through
        /// InsuranceApplicationPrintSelectCompleted, not as a return value. userState is handed
        /// back unchanged in the event arguments, so a caller with several calls in flight can tell
        /// the completions apart.
        /// </summary>
        public void InsuranceApplicationPrintSelectAsync(int SaleOrderID, string strDealerCode, object userState) {
            // The callback delegate is built only when the field is still null and is kept
            // afterwards, so later calls reuse one instance instead of allocating a new delegate
            // each time.
            if ((this.InsuranceApplicationPrintSelectOperationCompleted == null)) {
                this.InsuranceApplicationPrintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInsuranceApplicationPrintSelectOperationCompleted);
            }
            // The base class finds the request layout through the operation name, so the string
            // must match the name of a method on this class that carries the SOAP attributes. The
            // array is read by position, so SaleOrderID must stay in slot 0 and strDealerCode in
            // slot 1.
            this.InvokeAsync("InsuranceApplicationPrintSelect", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.InsuranceApplicationPrintSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// InvokeAsync calls this when the request ends, through the synchronization context
        /// captured when the call started. On a UI thread, subscribers therefore run on that
        /// thread.
        /// </summary>
        private void OnInsuranceApplicationPrintSelectOperationCompleted(object arg) {
            // With no subscriber, the outcome is dropped silently, including any error raised by
            // the call.
            if ((this.InsuranceApplicationPrintSelectCompleted != null)) {
                // The callback argument carries the raw result array, the exception if the call
                // failed, the cancel flag and the caller's userState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four values are passed on as they are. Picking the typed result out of
                // Results is left to the event-argument class.
                this.InsuranceApplicationPrintSelectCompleted(this, new InsuranceApplicationPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The attribute asks for a literal, wrapped document request. One element named after the
        /// operation wraps one child element per parameter, in the request namespace given here.
        /// The first argument becomes the SOAP action header, so it must stay in step with the
        /// server's contract.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSupplierProductCode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSupplierProductCode(int iProductID, int iSupplierID, string strDealerCode) {
            // Invoke blocks until the response has been read and deserialized. A SOAP fault or a
            // transport failure surfaces here as an exception, and nothing is returned.
            object[] results = this.Invoke("GetSupplierProductCode", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode});
            // Slot 0 holds the operation's return value. A reference cast lets null pass through,
            // so an empty response value reaches the caller as null rather than throwing.
            return ((string)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that supplies a null userState. Its completion therefore carries no
        /// state that tells it apart from other calls started the same way.
        /// </summary>
        public void GetSupplierProductCodeAsync(int iProductID, int iSupplierID, string strDealerCode) {
            this.GetSupplierProductCodeAsync(iProductID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Each call to this overload queues a separate request. Its completion is reported through
        /// GetSupplierProductCodeCompleted, with userState copied into the event arguments.
        /// </summary>
        public void GetSupplierProductCodeAsync(int iProductID, int iSupplierID, string strDealerCode, object userState) {
            if ((this.GetSupplierProductCodeOperationCompleted == null)) {
                this.GetSupplierProductCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSupplierProductCodeOperationCompleted);
            }
            // The positions here must match the synchronous method's parameter order: product
            // identifier at 0, supplier identifier at 1, dealer code at 2. Swapping the two
            // integers would still compile but would send the values to the wrong parameters.
            this.InvokeAsync("GetSupplierProductCode", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode}, this.GetSupplierProductCodeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the generic completion into GetSupplierProductCodeCompletedEventArgs. Callers
        /// read the string result from that object, after checking its Error and Cancelled values.
        /// </summary>
        private void OnGetSupplierProductCodeOperationCompleted(object arg) {
            if ((this.GetSupplierProductCodeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetSupplierProductCodeCompleted(this, new GetSupplierProductCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The DataSet comes back through XML serialization, so the client gets a new DataSet
        /// rebuilt from the response's schema and rows, with no link to any server-side object.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceListForConnection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InsuranceListForConnection(int iConnectionID, string strDealerCode) {
            object[] results = this.Invoke("InsuranceListForConnection", new object[] {
                        iConnectionID,
                        strDealerCode});
            // The DataSet cast lets null through unchanged, so callers should expect null when the
            // response carries no data set.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as userState and otherwise behaves exactly like the full overload below.
        /// </summary>
        public void InsuranceListForConnectionAsync(int iConnectionID, string strDealerCode) {
            this.InsuranceListForConnectionAsync(iConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Follows the same lazy-callback, queued-request pattern as the other asynchronous
        /// starters. The connection identifier and dealer code travel in that order.
        /// </summary>
        public void InsuranceListForConnectionAsync(int iConnectionID, string strDealerCode, object userState) {
            if ((this.InsuranceListForConnectionOperationCompleted == null)) {
                this.InsuranceListForConnectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInsuranceListForConnectionOperationCompleted);
            }
            // Two arguments only: iConnectionID at position 0 and strDealerCode at position 1,
            // matching the synchronous signature above.
            this.InvokeAsync("InsuranceListForConnection", new object[] {
                        iConnectionID,
                        strDealerCode}, this.InsuranceListForConnectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InsuranceListForConnectionCompleted. Subscribers get the DataSet through the
        /// typed event arguments, not directly from the callback object.
        /// </summary>
        private void OnInsuranceListForConnectionOperationCompleted(object arg) {
            if ((this.InsuranceListForConnectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InsuranceListForConnectionCompleted(this, new InsuranceListForConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a single integer produced by the service for the given process identifier and
        /// dealer code. The caller gets only that value, with no data set around it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceGenerateAlternateID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int InsuranceGenerateAlternateID(int iEBusinessProcessID, string strDealerCode) {
            object[] results = this.Invoke("InsuranceGenerateAlternateID", new object[] {
                        iEBusinessProcessID,
                        strDealerCode});
            // Unlike the reference casts elsewhere, this cast unboxes. A boxed int succeeds, but
            // null in slot 0 would throw NullReferenceException, and any other boxed type would
            // throw InvalidCastException.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut to the three-argument overload below.
        /// </summary>
        public void InsuranceGenerateAlternateIDAsync(int iEBusinessProcessID, string strDealerCode) {
            this.InsuranceGenerateAlternateIDAsync(iEBusinessProcessID, strDealerCode, null);
        }
        
        /// <summary>
        /// Launches the identifier request in the background. The generated integer is delivered
        /// later through InsuranceGenerateAlternateIDCompleted, not returned here.
        /// </summary>
        public void InsuranceGenerateAlternateIDAsync(int iEBusinessProcessID, string strDealerCode, object userState) {
            if ((this.InsuranceGenerateAlternateIDOperationCompleted == null)) {
                this.InsuranceGenerateAlternateIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInsuranceGenerateAlternateIDOperationCompleted);
            }
            this.InvokeAsync("InsuranceGenerateAlternateID", new object[] {
                        iEBusinessProcessID,
                        strDealerCode}, this.InsuranceGenerateAlternateIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the completion to InsuranceGenerateAlternateIDCompleted subscribers, if any are
        /// attached at the moment the callback runs.
        /// </summary>
        private void OnInsuranceGenerateAlternateIDOperationCompleted(object arg) {
            if ((this.InsuranceGenerateAlternateIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InsuranceGenerateAlternateIDCompleted(this, new InsuranceGenerateAlternateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The bool parameter is written as xsd boolean text. For example, passing true sends the
        /// element text "true", and the server reads it back as a boolean before filtering.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EbusinessProcessStoreActiveList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EbusinessProcessStoreActiveList(int intEBusinessProcessID, bool bEBusinessProcessActive, string strDealerCode) {
            // Three slots in fixed order: process identifier, active flag, dealer code. The
            // serializer matches them to the parameter list by position, not by name.
            object[] results = this.Invoke("EbusinessProcessStoreActiveList", new object[] {
                        intEBusinessProcessID,
                        bEBusinessProcessActive,
                        strDealerCode});
            // Returns whatever DataSet the response deserialized to, possibly null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Uses a null userState for callers that have only one such request outstanding.
        /// </summary>
        public void EbusinessProcessStoreActiveListAsync(int intEBusinessProcessID, bool bEBusinessProcessActive, string strDealerCode) {
            this.EbusinessProcessStoreActiveListAsync(intEBusinessProcessID, bEBusinessProcessActive, strDealerCode, null);
        }
        
        /// <summary>
        /// Shares the lazy delegate pattern. Only the first call creates
        /// EbusinessProcessStoreActiveListOperationCompleted, and later calls pass the stored
        /// delegate to InvokeAsync.
        /// </summary>
        public void EbusinessProcessStoreActiveListAsync(int intEBusinessProcessID, bool bEBusinessProcessActive, string strDealerCode, object userState) {
            if ((this.EbusinessProcessStoreActiveListOperationCompleted == null)) {
                this.EbusinessProcessStoreActiveListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEbusinessProcessStoreActiveListOperationCompleted);
            }
            this.InvokeAsync("EbusinessProcessStoreActiveList", new object[] {
                        intEBusinessProcessID,
                        bEBusinessProcessActive,
                        strDealerCode}, this.EbusinessProcessStoreActiveListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the result, error, cancel flag and userState into
        /// EbusinessProcessStoreActiveListCompletedEventArgs before raising the event.
        /// </summary>
        private void OnEbusinessProcessStoreActiveListOperationCompleted(object arg) {
            if ((this.EbusinessProcessStoreActiveListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EbusinessProcessStoreActiveListCompleted(this, new EbusinessProcessStoreActiveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code, so the request body has a single child element under the
        /// wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofTypeList(string strDealerCode) {
            // A one-element argument array. The dealer code is the only value sent.
            object[] results = this.Invoke("ProofTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofTypeListAsync(string strDealerCode) {
            this.ProofTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the request and returns at once. Any exception from the call is reported later
        /// through the event's Error value instead of being thrown here.
        /// </summary>
        public void ProofTypeListAsync(string strDealerCode, object userState) {
            if ((this.ProofTypeListOperationCompleted == null)) {
                this.ProofTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofTypeListOperationCompleted);
            }
            this.InvokeAsync("ProofTypeList", new object[] {
                        strDealerCode}, this.ProofTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofTypeListCompleted when a subscriber is attached, and does nothing otherwise.
        /// </summary>
        private void OnProofTypeListOperationCompleted(object arg) {
            if ((this.ProofTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofTypeListCompleted(this, new ProofTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Five filter values go out in this order: connection, customer, proof, image filter type,
        /// dealer code. The server decides how each value narrows the returned rows.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofList(int iConnectionID, int iCustomerID, int iProofID, int iImageFilterType, string strDealerCode) {
            // Array order must mirror the parameter list, because Invoke serializes the values by
            // position. Inserting a new parameter means updating this array, the asynchronous
            // array and the signatures together.
            object[] results = this.Invoke("ProofList", new object[] {
                        iConnectionID,
                        iCustomerID,
                        iProofID,
                        iImageFilterType,
                        strDealerCode});
            // Cast to DataSet, with null passed through unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all five filter values plus a null userState.
        /// </summary>
        public void ProofListAsync(int iConnectionID, int iCustomerID, int iProofID, int iImageFilterType, string strDealerCode) {
            this.ProofListAsync(iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode, null);
        }
        
        /// <summary>
        /// The five filters keep the same positions as in the synchronous call. A mismatch between
        /// the two arrays would make the blocking and non-blocking paths send different requests.
        /// </summary>
        public void ProofListAsync(int iConnectionID, int iCustomerID, int iProofID, int iImageFilterType, string strDealerCode, object userState) {
            if ((this.ProofListOperationCompleted == null)) {
                this.ProofListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofListOperationCompleted);
            }
            this.InvokeAsync("ProofList", new object[] {
                        iConnectionID,
                        iCustomerID,
                        iProofID,
                        iImageFilterType,
                        strDealerCode}, this.ProofListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds ProofListCompletedEventArgs from the generic completion and raises
        /// ProofListCompleted.
        /// </summary>
        private void OnProofListOperationCompleted(object arg) {
            if ((this.ProofListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofListCompleted(this, new ProofListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet, including its schema and rows, as XML in the request body. The
        /// server answers with one integer.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofEntrySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ProofEntrySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized as it stands when Invoke is called. Edits made to it
            // afterwards are not sent.
            object[] results = this.Invoke("ProofEntrySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxing cast, so a null in the response slot throws NullReferenceException instead
            // of yielding zero.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for the save call.
        /// </summary>
        public void ProofEntrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProofEntrySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet is serialized when the queued request runs. Changing dsChanges before
        /// completion can affect what is sent, so callers should leave it untouched until the event
        /// fires.
        /// </summary>
        public void ProofEntrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProofEntrySaveOperationCompleted == null)) {
                this.ProofEntrySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofEntrySaveOperationCompleted);
            }
            this.InvokeAsync("ProofEntrySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProofEntrySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the save outcome through ProofEntrySaveCompleted. Callers should check the
        /// Error value, because a failed save is reported there rather than thrown.
        /// </summary>
        private void OnProofEntrySaveOperationCompleted(object arg) {
            if ((this.ProofEntrySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofEntrySaveCompleted(this, new ProofEntrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Like ProofEntrySave, this sends a DataSet with the dealer code. Here the server's answer
        /// is a single boolean.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofConnectionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProofConnectionSave(System.Data.DataSet dsChanges, string strDealerCode) {
            object[] results = this.Invoke("ProofConnectionSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes a bool. Null in slot 0 would throw, so the caller never gets a default false
            // from a missing value.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofConnectionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProofConnectionSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the connection save in the background, with dsChanges in slot 0 and the dealer
        /// code in slot 1.
        /// </summary>
        public void ProofConnectionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProofConnectionSaveOperationCompleted == null)) {
                this.ProofConnectionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofConnectionSaveOperationCompleted);
            }
            this.InvokeAsync("ProofConnectionSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProofConnectionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofConnectionSaveCompleted, which carries the boolean answer inside its typed
        /// arguments.
        /// </summary>
        private void OnProofConnectionSaveOperationCompleted(object arg) {
            if ((this.ProofConnectionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofConnectionSaveCompleted(this, new ProofConnectionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four lookup values go out in this order: the proof-customer identifier, the proof
        /// identifier, the customer identifier and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCustomerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofCustomerList(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode) {
            // Positions 0 to 2 are three integers of the same type. The compiler cannot catch a
            // swap among them, so their order needs care when editing.
            object[] results = this.Invoke("ProofCustomerList", new object[] {
                        iProofCustomerID,
                        iProofID,
                        iCustomerID,
                        strDealerCode});
            // Returns the deserialized DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofCustomerListAsync(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode) {
            this.ProofCustomerListAsync(iProofCustomerID, iProofID, iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same argument order as the synchronous call, with userState passed beside the array
        /// rather than inside it.
        /// </summary>
        public void ProofCustomerListAsync(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode, object userState) {
            if ((this.ProofCustomerListOperationCompleted == null)) {
                this.ProofCustomerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofCustomerListOperationCompleted);
            }
            this.InvokeAsync("ProofCustomerList", new object[] {
                        iProofCustomerID,
                        iProofID,
                        iCustomerID,
                        strDealerCode}, this.ProofCustomerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofCustomerListCompleted when it has subscribers.
        /// </summary>
        private void OnProofCustomerListOperationCompleted(object arg) {
            if ((this.ProofCustomerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofCustomerListCompleted(this, new ProofCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Mirrors ProofCustomerList, with connection identifiers in place of customer identifiers.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofConnectionList(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode) {
            // As above, three integers sit side by side, so their order is kept only by
            // convention, not by type checking.
            object[] results = this.Invoke("ProofConnectionList", new object[] {
                        iProofConnectionID,
                        iProofID,
                        iConnectionID,
                        strDealerCode});
            // DataSet cast, null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofConnectionListAsync(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode) {
            this.ProofConnectionListAsync(iProofConnectionID, iProofID, iConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of ProofConnectionList, with the same four positional arguments.
        /// </summary>
        public void ProofConnectionListAsync(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode, object userState) {
            if ((this.ProofConnectionListOperationCompleted == null)) {
                this.ProofConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofConnectionListOperationCompleted);
            }
            this.InvokeAsync("ProofConnectionList", new object[] {
                        iProofConnectionID,
                        iProofID,
                        iConnectionID,
                        strDealerCode}, this.ProofConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofConnectionListCompleted for any attached handlers.
        /// </summary>
        private void OnProofConnectionListOperationCompleted(object arg) {
            if ((this.ProofConnectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofConnectionListCompleted(this, new ProofConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eight values go out in this order: site, start date, end date, a flag, notification
        /// type, employee, application and dealer code. The dates are serialized as xsd dateTime
        /// text, so their DateTimeKind decides whether a time-zone offset is written into the
        /// request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofNotifications", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofNotifications(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            // Both dates keep their slots, 1 and 2. Passing them in reverse order would still be a
            // valid request, but it would describe a different range.
            object[] results = this.Invoke("ProofNotifications", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            // DataSet cast, null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut carrying all eight values.
        /// </summary>
        public void ProofNotificationsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            this.ProofNotificationsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <summary>
        /// The asynchronous array must list the same eight values in the same order as the blocking
        /// call above.
        /// </summary>
        public void ProofNotificationsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            if ((this.ProofNotificationsOperationCompleted == null)) {
                this.ProofNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofNotificationsOperationCompleted);
            }
            this.InvokeAsync("ProofNotifications", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.ProofNotificationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofNotificationsCompleted with the typed result wrapper.
        /// </summary>
        private void OnProofNotificationsOperationCompleted(object arg) {
            if ((this.ProofNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofNotificationsCompleted(this, new ProofNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the first four filters of ProofNotifications plus the dealer code. It sends no
        /// notification type, employee or application values.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofNotificationsDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofNotificationsDetails(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode) {
            // Five slots in order: site, start date, end date, the flag, dealer code.
            object[] results = this.Invoke("ProofNotificationsDetails", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        strDealerCode});
            // DataSet cast, null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofNotificationsDetailsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode) {
            this.ProofNotificationsDetailsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the details request with the same five positional arguments.
        /// </summary>
        public void ProofNotificationsDetailsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode, object userState) {
            if ((this.ProofNotificationsDetailsOperationCompleted == null)) {
                this.ProofNotificationsDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofNotificationsDetailsOperationCompleted);
            }
            this.InvokeAsync("ProofNotificationsDetails", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        strDealerCode}, this.ProofNotificationsDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofNotificationsDetailsCompleted for handlers attached at completion time.
        /// </summary>
        private void OnProofNotificationsDetailsOperationCompleted(object arg) {
            if ((this.ProofNotificationsDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofNotificationsDetailsCompleted(this, new ProofNotificationsDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Dealer code is the only input, so the result can depend only on that code and the
        /// server's own state.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofReviewStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofReviewStatusList(string strDealerCode) {
            // Single-slot argument array.
            object[] results = this.Invoke("ProofReviewStatusList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofReviewStatusListAsync(string strDealerCode) {
            this.ProofReviewStatusListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the status-list request without blocking.
        /// </summary>
        public void ProofReviewStatusListAsync(string strDealerCode, object userState) {
            if ((this.ProofReviewStatusListOperationCompleted == null)) {
                this.ProofReviewStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofReviewStatusListOperationCompleted);
            }
            this.InvokeAsync("ProofReviewStatusList", new object[] {
                        strDealerCode}, this.ProofReviewStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofReviewStatusListCompleted when subscribed.
        /// </summary>
        private void OnProofReviewStatusListOperationCompleted(object arg) {
            if ((this.ProofReviewStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofReviewStatusListCompleted(this, new ProofReviewStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same single-argument shape as ProofReviewStatusList, for a different operation name and
        /// action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofQualityList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofQualityList(string strDealerCode) {
            // Single-slot argument array.
            object[] results = this.Invoke("ProofQualityList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut.
        /// </summary>
        public void ProofQualityListAsync(string strDealerCode) {
            this.ProofQualityListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the quality-list request without blocking, reusing the cached callback after the
        /// first call.
        /// </summary>
        public void ProofQualityListAsync(string strDealerCode, object userState) {
            if ((this.ProofQualityListOperationCompleted == null)) {
                this.ProofQualityListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofQualityListOperationCompleted);
            }
            this.InvokeAsync("ProofQualityList", new object[] {
                        strDealerCode}, this.ProofQualityListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProofQualityListCompleted when subscribed.
        /// </summary>
        private void OnProofQualityListOperationCompleted(object arg) {
            if ((this.ProofQualityListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofQualityListCompleted(this, new ProofQualityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute tells the serializer that the response element holds base64 text to
        /// decode into raw bytes. For example, every four base64 characters become three bytes, so
        /// a 400-character value yields at most 300 bytes. Unlike most operations here, the dealer
        /// code is the second-to-last argument, with iProofQualityID after it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofReviewPendingList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProofReviewPendingList(int iSiteID, int iEmployeeID, int iReviewStatusID, System.DateTime dtSaleFromDate, System.DateTime dtSaleToDate, int iChannelID, bool bShowOnlyInAdequate, string strDealerCode, int iProofQualityID) {
            // Nine positional slots. strDealerCode sits at index 7 and iProofQualityID at index 8,
            // so code copied from the other methods, where the dealer code comes last, must not be
            // reused unchanged.
            object[] results = this.Invoke("ProofReviewPendingList", new object[] {
                        iSiteID,
                        iEmployeeID,
                        iReviewStatusID,
                        dtSaleFromDate,
                        dtSaleToDate,
                        iChannelID,
                        bShowOnlyInAdequate,
                        strDealerCode,
                        iProofQualityID});
            // Reference cast to byte[]. A null response value reaches the caller as null, and how
            // to read the bytes is left to the caller.
            return ((byte[])(results[0]));
        }
    }
}
