/*
 * Client-side SOAP proxy members of the wsMain partial class for one group of remote operations:
 * saving replenishing formulas, reading and saving volume bonus matrices and connection types,
 * validating matrix entries, and listing or running volume bonus calculations by year, month and
 * dealer code. Every operation except ReplenishingFormulaList has four pieces. A blocking method
 * passes its arguments to Invoke and casts the first reply value. A short async overload forwards
 * with a null userState. The full async overload lazily caches a SendOrPostCallback in a field and
 * calls InvokeAsync, and that callback wraps the completion data in typed event args and raises
 * the matching Completed event; ReplenishingFormulaList has only the last two pieces.
 */
#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;

    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public void ReplenishingFormulaListAsync(int ReplenishingFormulaID, string Name, string Description, string strDealerCode, object userState) {
            // The completion delegate is created on the first async call and stored in this field,
            // so every later ReplenishingFormulaList async call on the same proxy instance reuses
            // one delegate instead of allocating a new one.
            if ((this.ReplenishingFormulaListOperationCompleted == null)) {
                // The delegate points at the private handler below, which is the only place the
                // generic completion data is turned into the typed
                // ReplenishingFormulaListCompleted event.
                this.ReplenishingFormulaListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReplenishingFormulaListOperationCompleted);
            }
            // InvokeAsync returns at once and later posts an InvokeCompletedEventArgs to the
            // cached callback; the array is serialized by position against the operation's
            // declared parameters, so the order must stay ReplenishingFormulaID, Name,
            // Description, strDealerCode.
            this.InvokeAsync("ReplenishingFormulaList", new object[] {
                        ReplenishingFormulaID,
                        Name,
                        Description,
                        strDealerCode}, this.ReplenishingFormulaListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once per finished async request, whether it succeeded, failed or was cancelled; arg
        /// carries the InvokeCompletedEventArgs that InvokeAsync built, which is what makes the
        /// direct cast below valid.
        /// </summary>
        private void OnReplenishingFormulaListOperationCompleted(object arg) {
            // With no subscriber the outcome is silently dropped, including any Error, so callers
            // must attach a ReplenishingFormulaListCompleted handler before the request finishes
            // if they want the result.
            if ((this.ReplenishingFormulaListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are handed over unchanged, so the typed
                // args receive the raw Results array and the caller's own userState token.
                this.ReplenishingFormulaListCompleted(this, new ReplenishingFormulaListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReplenishingFormulaSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReplenishingFormulaSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives, sending dsChanges then
            // strDealerCode as the wrapped request elements named by the attribute above; a SOAP
            // fault or transport failure comes out of this call as an exception, not as a return
            // value.
            object[] results = this.Invoke("ReplenishingFormulaSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Invoke returns the reply values as an object array with the return value first, so a
            // reply holding one DataSet gives a one-element array and results[0] is that DataSet;
            // a null first element casts to null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ReplenishingFormulaSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards a null userState, so completion handlers cannot tell concurrent save
            // requests apart by state; the three-argument overload lets each call carry its own
            // token.
            this.ReplenishingFormulaSaveAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void ReplenishingFormulaSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Same lazy setup as the other operations, but this field is used only by
            // ReplenishingFormulaSave calls, so their completions never reach other operations'
            // events.
            if ((this.ReplenishingFormulaSaveOperationCompleted == null)) {
                this.ReplenishingFormulaSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReplenishingFormulaSaveOperationCompleted);
            }
            // The dsChanges and strDealerCode order here must match both the blocking
            // ReplenishingFormulaSave parameters and the order Invoke uses, since the same
            // operation metadata serializes both paths.
            this.InvokeAsync("ReplenishingFormulaSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ReplenishingFormulaSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Called through the SendOrPostCallback once the save round trip ends, which can be after
        /// a failure or cancellation as well as a success.
        /// </summary>
        private void OnReplenishingFormulaSaveOperationCompleted(object arg) {
            // Without a ReplenishingFormulaSaveCompleted handler the returned DataSet or error is
            // discarded.
            if ((this.ReplenishingFormulaSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The reply stays in the generic Results array at this point;
                // ReplenishingFormulaSaveCompletedEventArgs is what reads the saved DataSet out of
                // it.
                this.ReplenishingFormulaSaveCompleted(this, new ReplenishingFormulaSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusConnectionTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusConnectionTypeList(string strDealerCode, int iVolumeBonusConnectionTypeID) {
            // The dealer code comes first and the connection type ID second, the reverse of the
            // matrix calls below; a different order would pair values with the wrong element names
            // and types during serialization.
            object[] results = this.Invoke("VolumeBonusConnectionTypeList", new object[] {
                        strDealerCode,
                        iVolumeBonusConnectionTypeID});
            // The reply's first value is treated as a DataSet; any other type in that position
            // makes this cast throw InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusConnectionTypeListAsync(string strDealerCode, int iVolumeBonusConnectionTypeID) {
            // The null userState passed here reaches VolumeBonusConnectionTypeListCompleted
            // handlers unchanged as their UserState.
            this.VolumeBonusConnectionTypeListAsync(strDealerCode, iVolumeBonusConnectionTypeID, null);
        }

        /// <remarks/>
        public void VolumeBonusConnectionTypeListAsync(string strDealerCode, int iVolumeBonusConnectionTypeID, object userState) {
            // Lazily caches the completion delegate for this operation only; the check keeps one
            // delegate per proxy instance.
            if ((this.VolumeBonusConnectionTypeListOperationCompleted == null)) {
                this.VolumeBonusConnectionTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusConnectionTypeListOperationCompleted);
            }
            // Arguments go in the same dealer-code-then-ID order as the blocking call, because
            // both are serialized against the same parameter list.
            this.InvokeAsync("VolumeBonusConnectionTypeList", new object[] {
                        strDealerCode,
                        iVolumeBonusConnectionTypeID}, this.VolumeBonusConnectionTypeListOperationCompleted, userState);
        }

        /// <summary>
        /// Posted after the connection type list request ends, whether or not it succeeded.
        /// </summary>
        private void OnVolumeBonusConnectionTypeListOperationCompleted(object arg) {
            // When no handler is attached, nothing observes the result or any Error.
            if ((this.VolumeBonusConnectionTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion data in the connection-type-specific event args and
                // raises the event with this proxy as sender.
                this.VolumeBonusConnectionTypeListCompleted(this, new VolumeBonusConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrix", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusMatrix(int iNetworkID, string strDealerCode) {
            // iNetworkID precedes strDealerCode here and in the async call below; keeping both
            // orders identical is required because each is matched by position to the same
            // parameters.
            object[] results = this.Invoke("VolumeBonusMatrix", new object[] {
                        iNetworkID,
                        strDealerCode});
            // A null first reply value casts to null, so callers should check the returned DataSet
            // before reading its tables.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusMatrixAsync(int iNetworkID, string strDealerCode) {
            // Convenience overload that passes null as userState.
            this.VolumeBonusMatrixAsync(iNetworkID, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusMatrixAsync(int iNetworkID, string strDealerCode, object userState) {
            // One delegate per proxy instance is cached here for all VolumeBonusMatrix async
            // calls.
            if ((this.VolumeBonusMatrixOperationCompleted == null)) {
                this.VolumeBonusMatrixOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusMatrixOperationCompleted);
            }
            // Sends iNetworkID and strDealerCode without blocking; the outcome arrives only
            // through VolumeBonusMatrixCompleted.
            this.InvokeAsync("VolumeBonusMatrix", new object[] {
                        iNetworkID,
                        strDealerCode}, this.VolumeBonusMatrixOperationCompleted, userState);
        }

        /// <summary>
        /// Invoked through the cached SendOrPostCallback after the matrix request ends.
        /// </summary>
        private void OnVolumeBonusMatrixOperationCompleted(object arg) {
            // A missing VolumeBonusMatrixCompleted subscriber means the matrix DataSet, or any
            // error, is lost.
            if ((this.VolumeBonusMatrixCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the caller's UserState through so a handler can match this completion to
                // the call that started it.
                this.VolumeBonusMatrixCompleted(this, new VolumeBonusMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusMatrixList(int iVBMatrixID, string strDealerCode) {
            // iVBMatrixID comes before strDealerCode, in the same ID-first shape as
            // VolumeBonusMatrix.
            object[] results = this.Invoke("VolumeBonusMatrixList", new object[] {
                        iVBMatrixID,
                        strDealerCode});
            // Invoke's result array holds the return value at index 0, cast here to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusMatrixListAsync(int iVBMatrixID, string strDealerCode) {
            // Forwards with null userState to the full overload.
            this.VolumeBonusMatrixListAsync(iVBMatrixID, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusMatrixListAsync(int iVBMatrixID, string strDealerCode, object userState) {
            // Caches the list operation's own completion delegate, separate from the single-matrix
            // one above.
            if ((this.VolumeBonusMatrixListOperationCompleted == null)) {
                this.VolumeBonusMatrixListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusMatrixListOperationCompleted);
            }
            // Starts the list request in the background; the values are serialized in this exact
            // order.
            this.InvokeAsync("VolumeBonusMatrixList", new object[] {
                        iVBMatrixID,
                        strDealerCode}, this.VolumeBonusMatrixListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs after the matrix list request completes, fails or is cancelled.
        /// </summary>
        private void OnVolumeBonusMatrixListOperationCompleted(object arg) {
            // Events with no handler drop the completion entirely.
            if ((this.VolumeBonusMatrixListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Repackages the four completion values into
                // VolumeBonusMatrixListCompletedEventArgs.
                this.VolumeBonusMatrixListCompleted(this, new VolumeBonusMatrixListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusMatrixSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed DataSet and dealer code and blocks for the service's reply
            // DataSet; an exception from Invoke means no DataSet is returned.
            object[] results = this.Invoke("VolumeBonusMatrixSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The DataSet returned is whatever the service sends back as its first value, not the
            // dsChanges passed in.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusMatrixSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState means handlers get no per-call token for this save.
            this.VolumeBonusMatrixSaveAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusMatrixSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy creation of the save callback, cached per proxy instance.
            if ((this.VolumeBonusMatrixSaveOperationCompleted == null)) {
                this.VolumeBonusMatrixSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusMatrixSaveOperationCompleted);
            }
            // The DataSet is serialized as the first wrapped element, then the dealer code,
            // matching the blocking save.
            this.InvokeAsync("VolumeBonusMatrixSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.VolumeBonusMatrixSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Called once the matrix save round trip finishes.
        /// </summary>
        private void OnVolumeBonusMatrixSaveOperationCompleted(object arg) {
            // If nothing subscribes to VolumeBonusMatrixSaveCompleted, a failed save goes
            // unreported on this path.
            if ((this.VolumeBonusMatrixSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the raw Results and any Error to the typed save event args.
                this.VolumeBonusMatrixSaveCompleted(this, new VolumeBonusMatrixSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusMatrixValidation(int iAcceleratorID, int iConnectionTypeID, int iNetworkID, int iVolumeBonusID, string strDealerCode) {
            // Five values go out in the order accelerator, connection type, network, volume bonus,
            // dealer code; the four ints share a type, so a reordering would still serialize but
            // would send each value under the wrong element name.
            object[] results = this.Invoke("VolumeBonusMatrixValidation", new object[] {
                        iAcceleratorID,
                        iConnectionTypeID,
                        iNetworkID,
                        iVolumeBonusID,
                        strDealerCode});
            // The validation outcome comes back as a DataSet in the first reply slot.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusMatrixValidationAsync(int iAcceleratorID, int iConnectionTypeID, int iNetworkID, int iVolumeBonusID, string strDealerCode) {
            // Forwards all five values plus a null userState.
            this.VolumeBonusMatrixValidationAsync(iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusMatrixValidationAsync(int iAcceleratorID, int iConnectionTypeID, int iNetworkID, int iVolumeBonusID, string strDealerCode, object userState) {
            // Caches the validation callback on first use.
            if ((this.VolumeBonusMatrixValidationOperationCompleted == null)) {
                this.VolumeBonusMatrixValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusMatrixValidationOperationCompleted);
            }
            // Keeps the same five-value order as the blocking validation call, since both
            // serialize against one parameter list.
            this.InvokeAsync("VolumeBonusMatrixValidation", new object[] {
                        iAcceleratorID,
                        iConnectionTypeID,
                        iNetworkID,
                        iVolumeBonusID,
                        strDealerCode}, this.VolumeBonusMatrixValidationOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when the validation request ends.
        /// </summary>
        private void OnVolumeBonusMatrixValidationOperationCompleted(object arg) {
            // No VolumeBonusMatrixValidationCompleted handler means the validation DataSet is
            // never seen.
            if ((this.VolumeBonusMatrixValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed validation args from the generic completion data.
                this.VolumeBonusMatrixValidationCompleted(this, new VolumeBonusMatrixValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusListForAcceleratorAndNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusListForAcceleratorAndNetwork(int iNetworkID, int iAcceleratorID, string strDealerCode) {
            // iNetworkID is sent before iAcceleratorID, the reverse of the order in the method
            // name; both are ints, so swapping them would not fail but would send each ID under
            // the other's element.
            object[] results = this.Invoke("VolumeBonusListForAcceleratorAndNetwork", new object[] {
                        iNetworkID,
                        iAcceleratorID,
                        strDealerCode});
            // Returns the first reply value as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusListForAcceleratorAndNetworkAsync(int iNetworkID, int iAcceleratorID, string strDealerCode) {
            // Null-userState shortcut to the full overload.
            this.VolumeBonusListForAcceleratorAndNetworkAsync(iNetworkID, iAcceleratorID, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusListForAcceleratorAndNetworkAsync(int iNetworkID, int iAcceleratorID, string strDealerCode, object userState) {
            // Stores this operation's completion delegate the first time it is needed.
            if ((this.VolumeBonusListForAcceleratorAndNetworkOperationCompleted == null)) {
                this.VolumeBonusListForAcceleratorAndNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusListForAcceleratorAndNetworkOperationCompleted);
            }
            // Same network, accelerator, dealer code order as the blocking call.
            this.InvokeAsync("VolumeBonusListForAcceleratorAndNetwork", new object[] {
                        iNetworkID,
                        iAcceleratorID,
                        strDealerCode}, this.VolumeBonusListForAcceleratorAndNetworkOperationCompleted, userState);
        }

        /// <summary>
        /// Posted after the accelerator and network list request ends.
        /// </summary>
        private void OnVolumeBonusListForAcceleratorAndNetworkOperationCompleted(object arg) {
            // Skipped entirely when no handler is attached.
            if ((this.VolumeBonusListForAcceleratorAndNetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the completion values into the operation's typed args.
                this.VolumeBonusListForAcceleratorAndNetworkCompleted(this, new VolumeBonusListForAcceleratorAndNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateNetworkList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateNetworkList(int Year, int month, string strDealerCode) {
            // Year and month are sent as plain ints with no range check here, so any value, such
            // as month 13 or 0, reaches the service as given.
            object[] results = this.Invoke("VolumeBonusCaculateNetworkList", new object[] {
                        Year,
                        month,
                        strDealerCode});
            // The network list for the given year and month comes back as the first reply value.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusCaculateNetworkListAsync(int Year, int month, string strDealerCode) {
            // Passes null userState along.
            this.VolumeBonusCaculateNetworkListAsync(Year, month, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusCaculateNetworkListAsync(int Year, int month, string strDealerCode, object userState) {
            // Caches the network list callback on the first async call.
            if ((this.VolumeBonusCaculateNetworkListOperationCompleted == null)) {
                this.VolumeBonusCaculateNetworkListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateNetworkListOperationCompleted);
            }
            // Year, month, strDealerCode order mirrors the blocking call.
            this.InvokeAsync("VolumeBonusCaculateNetworkList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateNetworkListOperationCompleted, userState);
        }

        /// <summary>
        /// Invoked when the network list request is done.
        /// </summary>
        private void OnVolumeBonusCaculateNetworkListOperationCompleted(object arg) {
            // With no subscriber, the result and any Error are discarded.
            if ((this.VolumeBonusCaculateNetworkListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed network list completion event.
                this.VolumeBonusCaculateNetworkListCompleted(this, new VolumeBonusCaculateNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkVolumeBonusCalculateNetworkDetailsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NetworkVolumeBonusCalculateNetworkDetailsList(int Year, int month, string strDealerCode) {
            // Same year, month and dealer code order as VolumeBonusCaculateNetworkList, but sent
            // to a separate operation with its own SOAP action.
            object[] results = this.Invoke("NetworkVolumeBonusCalculateNetworkDetailsList", new object[] {
                        Year,
                        month,
                        strDealerCode});
            // Cast of the first reply value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void NetworkVolumeBonusCalculateNetworkDetailsListAsync(int Year, int month, string strDealerCode) {
            // Forwards with null userState.
            this.NetworkVolumeBonusCalculateNetworkDetailsListAsync(Year, month, strDealerCode, null);
        }

        /// <remarks/>
        public void NetworkVolumeBonusCalculateNetworkDetailsListAsync(int Year, int month, string strDealerCode, object userState) {
            // Lazy cache for the network details callback.
            if ((this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted == null)) {
                this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted);
            }
            // Starts the details request without blocking.
            this.InvokeAsync("NetworkVolumeBonusCalculateNetworkDetailsList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once the network details request finishes.
        /// </summary>
        private void OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted(object arg) {
            // Nothing is raised if no handler is attached.
            if ((this.NetworkVolumeBonusCalculateNetworkDetailsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventArgs from the
                // raw completion data.
                this.NetworkVolumeBonusCalculateNetworkDetailsListCompleted(this, new NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateDealerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateDealerList(int Year, int month, string strDealerCode) {
            // The three-parameter dealer list; its C# name matches its operation name, unlike the
            // seven-parameter overload below.
            object[] results = this.Invoke("VolumeBonusCaculateDealerList", new object[] {
                        Year,
                        month,
                        strDealerCode});
            // The dealer list DataSet is the first reply value.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerListAsync(int Year, int month, string strDealerCode) {
            // Null userState shortcut.
            this.VolumeBonusCaculateDealerListAsync(Year, month, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerListAsync(int Year, int month, string strDealerCode, object userState) {
            // Caches a callback used only by the three-parameter dealer list.
            if ((this.VolumeBonusCaculateDealerListOperationCompleted == null)) {
                this.VolumeBonusCaculateDealerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerListOperationCompleted);
            }
            // Calls the operation by its plain name, so it is never confused with the
            // seven-parameter variant.
            this.InvokeAsync("VolumeBonusCaculateDealerList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateDealerListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when the three-parameter dealer list request ends.
        /// </summary>
        private void OnVolumeBonusCaculateDealerListOperationCompleted(object arg) {
            // The seven-parameter variant raises its own event, so this check concerns only
            // VolumeBonusCaculateDealerListCompleted.
            if ((this.VolumeBonusCaculateDealerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event for the three-parameter list only.
                this.VolumeBonusCaculateDealerListCompleted(this, new VolumeBonusCaculateDealerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer list with criteria" +
            "", RequestElementName="Volume Bonus Dealer list with criteria", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Volume Bonus Dealer list with criteriaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="VolumeBonusCaculateDealerList1")]
        public System.Data.DataSet VolumeBonusCaculateDealerList(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // The name given to Invoke is the MessageName from the WebMethod attribute, because
            // two proxy methods share the C# name and the lookup goes by message name; the action
            // and element names, which contain spaces, come from the SoapDocumentMethod attribute.
            object[] results = this.Invoke("VolumeBonusCaculateDealerList1", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs});
            // Returns the first reply value as a DataSet, as the three-parameter list does.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerList1Async(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // The async pair carries the 1 suffix of the message name, and its callback field and
            // event are separate, so VolumeBonusCaculateDealerListCompleted handlers never see
            // these results.
            this.VolumeBonusCaculateDealerList1Async(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, null);
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerList1Async(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs, object userState) {
            // Caches the callback for the criteria-based dealer list only.
            if ((this.VolumeBonusCaculateDealerList1OperationCompleted == null)) {
                this.VolumeBonusCaculateDealerList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerList1OperationCompleted);
            }
            // DealerIDs and NetworkIDs are sent as single strings exactly as given, in the same
            // seven-value order as the blocking overload.
            this.InvokeAsync("VolumeBonusCaculateDealerList1", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs}, this.VolumeBonusCaculateDealerList1OperationCompleted, userState);
        }

        /// <summary>
        /// Posted when the criteria-based dealer list request ends.
        /// </summary>
        private void OnVolumeBonusCaculateDealerList1OperationCompleted(object arg) {
            // Only VolumeBonusCaculateDealerList1Completed subscribers receive this outcome.
            if ((this.VolumeBonusCaculateDealerList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the suffixed event args type from the completion data.
                this.VolumeBonusCaculateDealerList1Completed(this, new VolumeBonusCaculateDealerList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer Details list with " +
            "criteria", RequestElementName="Volume Bonus Dealer Details list with criteria", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Volume Bonus Dealer Details list with criteriaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer Details list with criteriaResult")]
        public System.Data.DataSet VolumeBonusCaculateDealerDetailList(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // No WebMethod attribute here, so the C# name is the lookup name, while the wire
            // action and element names with spaces still come from the SoapDocumentMethod
            // attribute.
            object[] results = this.Invoke("VolumeBonusCaculateDealerDetailList", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs});
            // The dealer detail DataSet is taken from the first reply slot.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerDetailListAsync(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // Forwards all seven values with a null userState.
            this.VolumeBonusCaculateDealerDetailListAsync(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, null);
        }

        /// <remarks/>
        public void VolumeBonusCaculateDealerDetailListAsync(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs, object userState) {
            // Lazy cache for the dealer detail callback.
            if ((this.VolumeBonusCaculateDealerDetailListOperationCompleted == null)) {
                this.VolumeBonusCaculateDealerDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerDetailListOperationCompleted);
            }
            // Same seven-value order as the blocking detail list.
            this.InvokeAsync("VolumeBonusCaculateDealerDetailList", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs}, this.VolumeBonusCaculateDealerDetailListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs after the dealer detail request completes.
        /// </summary>
        private void OnVolumeBonusCaculateDealerDetailListOperationCompleted(object arg) {
            // Dropped when no handler is attached.
            if ((this.VolumeBonusCaculateDealerDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the detail list's typed completion event.
                this.VolumeBonusCaculateDealerDetailListCompleted(this, new VolumeBonusCaculateDealerDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object VolumeBonusCaculate(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // Sends the DataSet first, then year, month and dealer code, and blocks until the
            // calculation reply arrives.
            object[] results = this.Invoke("VolumeBonusCaculate", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode});
            // The return type is object, so the cast changes nothing; callers must test the
            // runtime type of whatever the service sends back.
            return ((object)(results[0]));
        }

        /// <remarks/>
        public void VolumeBonusCaculateAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // Null userState shortcut for the calculation call.
            this.VolumeBonusCaculateAsync(ds, Year, month, strDealerCode, null);
        }

        /// <remarks/>
        public void VolumeBonusCaculateAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode, object userState) {
            // Caches the calculation callback on first use.
            if ((this.VolumeBonusCaculateOperationCompleted == null)) {
                this.VolumeBonusCaculateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateOperationCompleted);
            }
            // Same ds, Year, month, strDealerCode order as the blocking call.
            this.InvokeAsync("VolumeBonusCaculate", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when the calculation request ends.
        /// </summary>
        private void OnVolumeBonusCaculateOperationCompleted(object arg) {
            // Without a VolumeBonusCaculateCompleted handler, the calculation result or error is
            // lost.
            if ((this.VolumeBonusCaculateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the untyped calculation result in VolumeBonusCaculateCompletedEventArgs
                // and raises the event.
                this.VolumeBonusCaculateCompleted(this, new VolumeBonusCaculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
