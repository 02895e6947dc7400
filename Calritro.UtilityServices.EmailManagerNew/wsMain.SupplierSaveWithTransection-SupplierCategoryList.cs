/*
 * Wraps supplier, supplier-type, site, address, contact, e-business process, subsidy provider and
 * employee-category web operations as methods on the SOAP client, in blocking and callback-driven
 * forms. A blocking method passes its arguments, in declared order, to the inherited Invoke under
 * the operation's name and casts the first returned value, a DataSet or, for the
 * duplicate-reference check, a bool. The full non-blocking overloads create one SendOrPostCallback
 * per operation on first use, cache it in a field, and hand it with the same argument array and an
 * optional user state to InvokeAsync. When the request ends, the cached callback runs the private
 * On…OperationCompleted method, which unpacks InvokeCompletedEventArgs and raises the operation's
 * public Completed event only if a handler is attached.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSaveWithTransection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSaveWithTransection(System.Data.DataSet dsChanges, string strDealerCode) {
            // Invoke sends the SOAP request and blocks until the reply arrives. The name string
            // must equal this C# method's name, because the base class uses it to find the
            // method's SOAP attribute and parameter layout. Array entries are serialized by
            // position against the signature, so their order must match it. A SOAP fault from the
            // service is thrown here as an exception, not returned as a null result.
            object[] results = this.Invoke("SupplierSaveWithTransection", new object[] {
                        dsChanges,
                        strDealerCode});
            // With wrapped parameter style, element 0 of the results is the operation's return
            // value, and no out values follow it here. Casting a null element gives null, so the
            // caller gets null rather than an exception if the reply carries no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSaveWithTransectionAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes null as the user state, so a completion handler sees UserState as null. Use
            // the longer overload if the handler must tell several outstanding saves apart.
            this.SupplierSaveWithTransectionAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSaveWithTransectionAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The delegate is built on the first asynchronous call through this client instance
            // and reused afterwards, so repeated calls do not create a new callback each time.
            if ((this.SupplierSaveWithTransectionOperationCompleted == null)) {
                // The callback is bound to this instance, so every completion of this operation on
                // this client goes through the same private method.
                this.SupplierSaveWithTransectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSaveWithTransectionOperationCompleted);
            }
            // InvokeAsync returns without waiting. The result, any error and the cancellation flag
            // arrive later through the cached callback, which is posted to the synchronization
            // context that was current when this call was made. The userState object comes back
            // unchanged in the completion arguments.
            this.InvokeAsync("SupplierSaveWithTransection", new object[] {
                        dsChanges,
                        strDealerCode}, this.SupplierSaveWithTransectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a request started by the Async overload ends, whether it succeeded, failed or
        /// was cancelled. arg is the completion object the base class created for that request.
        /// </summary>
        private void OnSupplierSaveWithTransectionOperationCompleted(object arg) {
            // With no subscriber, the outcome is discarded, including any Error, so a service
            // failure is never observed unless a handler was attached before the call started.
            if ((this.SupplierSaveWithTransectionCompleted != null)) {
                // The cast relies on the base class passing InvokeCompletedEventArgs to callbacks
                // registered through InvokeAsync. Any other argument type would throw
                // InvalidCastException.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are forwarded unchanged into the
                // operation-specific args object, with this client as the sender.
                this.SupplierSaveWithTransectionCompleted(this, new SupplierSaveWithTransectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSetupSaveWithTransection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSetupSaveWithTransection(System.Data.DataSet dsChanges, System.Data.DataSet dsOtherContacts, System.Data.DataSet dsProductSupplier, string strDealerCode) {
            // Four values are sent in this order: three change sets, then the dealer code. The
            // three DataSet parameters share a type, so swapping them at a call site still
            // compiles and serializes, and the service then receives each set under another
            // parameter's name.
            object[] results = this.Invoke("SupplierSetupSaveWithTransection", new object[] {
                        dsChanges,
                        dsOtherContacts,
                        dsProductSupplier,
                        strDealerCode});
            // The same single-result rule as the other saves applies: element 0 holds the returned
            // DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSetupSaveWithTransectionAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsOtherContacts, System.Data.DataSet dsProductSupplier, string strDealerCode) {
            // All four data arguments pass through unchanged, followed by a null user state.
            this.SupplierSetupSaveWithTransectionAsync(dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSetupSaveWithTransectionAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsOtherContacts, System.Data.DataSet dsProductSupplier, string strDealerCode, object userState) {
            if ((this.SupplierSetupSaveWithTransectionOperationCompleted == null)) {
                // Each operation has its own callback field, so completions of this setup save
                // never reach the handler of the plain SupplierSaveWithTransection call.
                this.SupplierSetupSaveWithTransectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSetupSaveWithTransectionOperationCompleted);
            }
            // This array must list the same four values, in the same order, as the blocking call,
            // because both are serialized against the same operation description.
            this.InvokeAsync("SupplierSetupSaveWithTransection", new object[] {
                        dsChanges,
                        dsOtherContacts,
                        dsProductSupplier,
                        strDealerCode}, this.SupplierSetupSaveWithTransectionOperationCompleted, userState);
        }
        
        private void OnSupplierSetupSaveWithTransectionOperationCompleted(object arg) {
            if ((this.SupplierSetupSaveWithTransectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The client itself is passed as sender, so a handler shared by several client
                // instances can compare sender to tell which one finished.
                this.SupplierSetupSaveWithTransectionCompleted(this, new SupplierSetupSaveWithTransectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierContactWithAddressSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierContactWithAddressSave(System.Data.DataSet dsChanges, int SupplierId, string strDealerCode) {
            // SupplierId is an int and is boxed into the array. It is serialized second, between
            // the change set and the dealer code, so its position here must not move.
            object[] results = this.Invoke("SupplierContactWithAddressSave", new object[] {
                        dsChanges,
                        SupplierId,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierContactWithAddressSaveAsync(System.Data.DataSet dsChanges, int SupplierId, string strDealerCode) {
            // Forwards the change set, supplier id and dealer code with a null user state.
            this.SupplierContactWithAddressSaveAsync(dsChanges, SupplierId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierContactWithAddressSaveAsync(System.Data.DataSet dsChanges, int SupplierId, string strDealerCode, object userState) {
            if ((this.SupplierContactWithAddressSaveOperationCompleted == null)) {
                this.SupplierContactWithAddressSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierContactWithAddressSaveOperationCompleted);
            }
            // The argument order matches the blocking call exactly. Boxing copies SupplierId when
            // the array is built, so later changes to the caller's variable do not affect the
            // request already started.
            this.InvokeAsync("SupplierContactWithAddressSave", new object[] {
                        dsChanges,
                        SupplierId,
                        strDealerCode}, this.SupplierContactWithAddressSaveOperationCompleted, userState);
        }
        
        private void OnSupplierContactWithAddressSaveOperationCompleted(object arg) {
            if ((this.SupplierContactWithAddressSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is the object given to the longer Async overload, or null from the
                // shorter one. A handler can use it to match this completion to the request that
                // caused it.
                this.SupplierContactWithAddressSaveCompleted(this, new SupplierContactWithAddressSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSearch(string sName, string sReference, string sAccountCode, int bActive, int iSupplierTypeID, int iSupplierCategoryID, int iCountryID, string sTown, string sPostCode, string sProductCode, string sProductName, int ProductCategoryID, int DepartmentID, string strDealerCode) {
            // Fourteen positional values are sent. A compile error catches a misplaced argument
            // only where the types differ. Neighbouring strings such as sTown and sPostCode, or
            // neighbouring ints such as iSupplierTypeID, iSupplierCategoryID and iCountryID, can
            // be swapped at a call site without any error and are then sent under the wrong names.
            object[] results = this.Invoke("SupplierSearch", new object[] {
                        sName,
                        sReference,
                        sAccountCode,
                        bActive,
                        iSupplierTypeID,
                        iSupplierCategoryID,
                        iCountryID,
                        sTown,
                        sPostCode,
                        sProductCode,
                        sProductName,
                        ProductCategoryID,
                        DepartmentID,
                        strDealerCode});
            // No check is made on the tables or row count of the reply. The caller receives the
            // DataSet exactly as it was deserialized.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSearchAsync(string sName, string sReference, string sAccountCode, int bActive, int iSupplierTypeID, int iSupplierCategoryID, int iCountryID, string sTown, string sPostCode, string sProductCode, string sProductName, int ProductCategoryID, int DepartmentID, string strDealerCode) {
            // Passes all fourteen filters through in the same order, with a null user state added
            // at the end.
            this.SupplierSearchAsync(sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSearchAsync(string sName, string sReference, string sAccountCode, int bActive, int iSupplierTypeID, int iSupplierCategoryID, int iCountryID, string sTown, string sPostCode, string sProductCode, string sProductName, int ProductCategoryID, int DepartmentID, string strDealerCode, object userState) {
            if ((this.SupplierSearchOperationCompleted == null)) {
                this.SupplierSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSearchOperationCompleted);
            }
            // The array repeats the blocking method's order element by element. If the two lists
            // drifted apart, the same arguments would produce different searches depending on
            // which form was called.
            this.InvokeAsync("SupplierSearch", new object[] {
                        sName,
                        sReference,
                        sAccountCode,
                        bActive,
                        iSupplierTypeID,
                        iSupplierCategoryID,
                        iCountryID,
                        sTown,
                        sPostCode,
                        sProductCode,
                        sProductName,
                        ProductCategoryID,
                        DepartmentID,
                        strDealerCode}, this.SupplierSearchOperationCompleted, userState);
        }
        
        private void OnSupplierSearchOperationCompleted(object arg) {
            if ((this.SupplierSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierSearchCompleted(this, new SupplierSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSearchForSetup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSearchForSetup(string SearchString, int bActive, int iSupplierTypeID, int ProductCategoryID, int DepartmentID, string strDealerCode) {
            // Sends one free-text SearchString along with bActive, supplier type, product
            // category, department and dealer code, in that order. This is a shorter filter set
            // than SupplierSearch, with no separate name, reference or account fields.
            object[] results = this.Invoke("SupplierSearchForSetup", new object[] {
                        SearchString,
                        bActive,
                        iSupplierTypeID,
                        ProductCategoryID,
                        DepartmentID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSearchForSetupAsync(string SearchString, int bActive, int iSupplierTypeID, int ProductCategoryID, int DepartmentID, string strDealerCode) {
            this.SupplierSearchForSetupAsync(SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSearchForSetupAsync(string SearchString, int bActive, int iSupplierTypeID, int ProductCategoryID, int DepartmentID, string strDealerCode, object userState) {
            // On a client that has already run this search asynchronously the field is non-null,
            // and the existing delegate is reused.
            if ((this.SupplierSearchForSetupOperationCompleted == null)) {
                this.SupplierSearchForSetupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSearchForSetupOperationCompleted);
            }
            this.InvokeAsync("SupplierSearchForSetup", new object[] {
                        SearchString,
                        bActive,
                        iSupplierTypeID,
                        ProductCategoryID,
                        DepartmentID,
                        strDealerCode}, this.SupplierSearchForSetupOperationCompleted, userState);
        }
        
        /// <summary>
        /// If no synchronization context was current when SupplierSearchForSetupAsync was called,
        /// this runs on a thread-pool thread. Handlers should not assume any particular thread.
        /// </summary>
        private void OnSupplierSearchForSetupOperationCompleted(object arg) {
            if ((this.SupplierSearchForSetupCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierSearchForSetupCompleted(this, new SupplierSearchForSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierTypeList(int iID, string strDealerCode) {
            // iID and the dealer code are the two parameters of this list request. Like every int
            // argument in this class, the id is boxed when the array is built.
            object[] results = this.Invoke("SupplierTypeList", new object[] {
                        iID,
                        strDealerCode});
            // The result comes back exactly as deserialized, with no filtering or empty-result
            // handling in this method.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierTypeListAsync(int iID, string strDealerCode) {
            this.SupplierTypeListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierTypeListAsync(int iID, string strDealerCode, object userState) {
            // The callback is lazily cached exactly as for the other operations. Each list
            // operation has its own field and its own completion method.
            if ((this.SupplierTypeListOperationCompleted == null)) {
                this.SupplierTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierTypeListOperationCompleted);
            }
            this.InvokeAsync("SupplierTypeList", new object[] {
                        iID,
                        strDealerCode}, this.SupplierTypeListOperationCompleted, userState);
        }
        
        private void OnSupplierTypeListOperationCompleted(object arg) {
            if ((this.SupplierTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers should check Error and Cancelled before using the forwarded Results,
                // because the args are built the same way for failed, cancelled and successful
                // calls.
                this.SupplierTypeListCompleted(this, new SupplierTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSiteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSiteList(int intSupplierID, string strDealerCode) {
            // This has the same two-argument shape as SupplierTypeList but is keyed by
            // intSupplierID. The operation name string alone decides which service method receives
            // the call.
            object[] results = this.Invoke("SupplierSiteList", new object[] {
                        intSupplierID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSiteListAsync(int intSupplierID, string strDealerCode) {
            this.SupplierSiteListAsync(intSupplierID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSiteListAsync(int intSupplierID, string strDealerCode, object userState) {
            if ((this.SupplierSiteListOperationCompleted == null)) {
                this.SupplierSiteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSiteListOperationCompleted);
            }
            // The two values go in the same order as in the blocking SupplierSiteList, with the
            // cached callback and the caller's user state passed alongside.
            this.InvokeAsync("SupplierSiteList", new object[] {
                        intSupplierID,
                        strDealerCode}, this.SupplierSiteListOperationCompleted, userState);
        }
        
        private void OnSupplierSiteListOperationCompleted(object arg) {
            if ((this.SupplierSiteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierSiteListCompleted(this, new SupplierSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierTypeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierTypeSave(System.Data.DataSet ds, string strDealerCode) {
            // Sends the DataSet ds as the first parameter and the dealer code as the second.
            // Element 0 of the reply becomes the return value below.
            object[] results = this.Invoke("SupplierTypeSave", new object[] {
                        ds,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierTypeSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            this.SupplierTypeSaveAsync(ds, strDealerCode, null);
        }

        /// <summary>
        /// Starts the SupplierTypeSave request without blocking. userState comes back unchanged in
        /// the completion arguments and can also be passed to the base class's CancelAsync to
        /// cancel this particular call.
        /// </summary>
        public void SupplierTypeSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState)
        {
            if ((this.SupplierTypeSaveOperationCompleted == null))
            {
                this.SupplierTypeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierTypeSaveOperationCompleted);
            }
            // The same two values and the same order as the blocking SupplierTypeSave.
            this.InvokeAsync("SupplierTypeSave", new object[] {
                        ds,
                        strDealerCode}, this.SupplierTypeSaveOperationCompleted, userState);
        }
        
        private void OnSupplierTypeSaveOperationCompleted(object arg) {
            if ((this.SupplierTypeSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the type-save outcome here, even when Error is set, because
                // this method does not inspect the result.
                this.SupplierTypeSaveCompleted(this, new SupplierTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierAddressList(int iID, string strDealerCode) {
            // Keyed by iID with the dealer code second, matching the positional layout of the
            // other two-argument list calls.
            object[] results = this.Invoke("SupplierAddressList", new object[] {
                        iID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierAddressListAsync(int iID, string strDealerCode) {
            this.SupplierAddressListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierAddressListAsync(int iID, string strDealerCode, object userState) {
            if ((this.SupplierAddressListOperationCompleted == null)) {
                this.SupplierAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierAddressListOperationCompleted);
            }
            // Starts the address list request. The completion is routed through
            // OnSupplierAddressListOperationCompleted via the cached callback.
            this.InvokeAsync("SupplierAddressList", new object[] {
                        iID,
                        strDealerCode}, this.SupplierAddressListOperationCompleted, userState);
        }
        
        private void OnSupplierAddressListOperationCompleted(object arg) {
            if ((this.SupplierAddressListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The args carry Cancelled unchanged, so a handler can tell a call stopped through
                // CancelAsync from one that failed with an Error.
                this.SupplierAddressListCompleted(this, new SupplierAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierContactList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierContactList(int iID, string strDealerCode) {
            // Same two-argument layout as SupplierAddressList. Only the operation name differs, so
            // a typo in this string would send the request to a different or missing service
            // method.
            object[] results = this.Invoke("SupplierContactList", new object[] {
                        iID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierContactListAsync(int iID, string strDealerCode) {
            this.SupplierContactListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierContactListAsync(int iID, string strDealerCode, object userState) {
            // Each list operation keeps its own callback field, so an address-list call and a
            // contact-list call started together each reach their own event.
            if ((this.SupplierContactListOperationCompleted == null)) {
                this.SupplierContactListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierContactListOperationCompleted);
            }
            this.InvokeAsync("SupplierContactList", new object[] {
                        iID,
                        strDealerCode}, this.SupplierContactListOperationCompleted, userState);
        }
        
        private void OnSupplierContactListOperationCompleted(object arg) {
            if ((this.SupplierContactListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raised only if a handler is attached to SupplierContactListCompleted. Handlers
                // on other list events are not affected.
                this.SupplierContactListCompleted(this, new SupplierContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierListForeBusinessProcess", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierListForeBusinessProcess(string strDealerCode) {
            // The dealer code is the only argument, so the array has one element. The operation
            // name is used exactly as spelled here, both to find this method's SOAP attribute and
            // to address the service.
            object[] results = this.Invoke("SupplierListForeBusinessProcess", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierListForeBusinessProcessAsync(string strDealerCode) {
            this.SupplierListForeBusinessProcessAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierListForeBusinessProcessAsync(string strDealerCode, object userState) {
            if ((this.SupplierListForeBusinessProcessOperationCompleted == null)) {
                this.SupplierListForeBusinessProcessOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierListForeBusinessProcessOperationCompleted);
            }
            // The single-element array and the callback field are the same ones the blocking form
            // and the completion method use for this operation.
            this.InvokeAsync("SupplierListForeBusinessProcess", new object[] {
                        strDealerCode}, this.SupplierListForeBusinessProcessOperationCompleted, userState);
        }
        
        private void OnSupplierListForeBusinessProcessOperationCompleted(object arg) {
            if ((this.SupplierListForeBusinessProcessCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierListForeBusinessProcessCompleted(this, new SupplierListForeBusinessProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessProcessListWithSupplierType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EBusinessProcessListWithSupplierType(int EBusinessProcessID, int SupplierType, string strDealerCode) {
            // EBusinessProcessID and SupplierType are both ints and sit next to each other.
            // Swapping them at a call site compiles, and each value is then sent under the other's
            // name.
            object[] results = this.Invoke("EBusinessProcessListWithSupplierType", new object[] {
                        EBusinessProcessID,
                        SupplierType,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EBusinessProcessListWithSupplierTypeAsync(int EBusinessProcessID, int SupplierType, string strDealerCode) {
            this.EBusinessProcessListWithSupplierTypeAsync(EBusinessProcessID, SupplierType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EBusinessProcessListWithSupplierTypeAsync(int EBusinessProcessID, int SupplierType, string strDealerCode, object userState) {
            if ((this.EBusinessProcessListWithSupplierTypeOperationCompleted == null)) {
                this.EBusinessProcessListWithSupplierTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEBusinessProcessListWithSupplierTypeOperationCompleted);
            }
            // The three values keep the blocking call's order: process id, supplier type, dealer
            // code.
            this.InvokeAsync("EBusinessProcessListWithSupplierType", new object[] {
                        EBusinessProcessID,
                        SupplierType,
                        strDealerCode}, this.EBusinessProcessListWithSupplierTypeOperationCompleted, userState);
        }
        
        private void OnEBusinessProcessListWithSupplierTypeOperationCompleted(object arg) {
            if ((this.EBusinessProcessListWithSupplierTypeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the completion to subscribers of
                // EBusinessProcessListWithSupplierTypeCompleted with this client as the sender.
                this.EBusinessProcessListWithSupplierTypeCompleted(this, new EBusinessProcessListWithSupplierTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimServiceProviderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpfrontSubsidyClaimServiceProviderList(string strDealerCode) {
            // Takes only the dealer code. The reply's first element is cast to DataSet below.
            object[] results = this.Invoke("UpfrontSubsidyClaimServiceProviderList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimServiceProviderListAsync(string strDealerCode) {
            this.UpfrontSubsidyClaimServiceProviderListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpfrontSubsidyClaimServiceProviderListAsync(string strDealerCode, object userState) {
            // Created on the first asynchronous provider-list request and reused on every later
            // one from this client.
            if ((this.UpfrontSubsidyClaimServiceProviderListOperationCompleted == null)) {
                this.UpfrontSubsidyClaimServiceProviderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpfrontSubsidyClaimServiceProviderListOperationCompleted);
            }
            this.InvokeAsync("UpfrontSubsidyClaimServiceProviderList", new object[] {
                        strDealerCode}, this.UpfrontSubsidyClaimServiceProviderListOperationCompleted, userState);
        }
        
        private void OnUpfrontSubsidyClaimServiceProviderListOperationCompleted(object arg) {
            if ((this.UpfrontSubsidyClaimServiceProviderListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // If no handler is attached, the provider list returned by the service is dropped.
                this.UpfrontSubsidyClaimServiceProviderListCompleted(this, new UpfrontSubsidyClaimServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckDuplicateSupplierReference", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckDuplicateSupplierReference(int SupplierID, string SuppRef, string strDealerCode) {
            // Sends the supplier id, the reference text to test and the dealer code, in that
            // order.
            object[] results = this.Invoke("CheckDuplicateSupplierReference", new object[] {
                        SupplierID,
                        SuppRef,
                        strDealerCode});
            // Unlike the other operations here, the first result is unboxed to bool instead of
            // cast to DataSet. Unboxing needs a boxed bool: a null element throws
            // NullReferenceException rather than giving false, and any other type throws
            // InvalidCastException.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CheckDuplicateSupplierReferenceAsync(int SupplierID, string SuppRef, string strDealerCode) {
            this.CheckDuplicateSupplierReferenceAsync(SupplierID, SuppRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckDuplicateSupplierReferenceAsync(int SupplierID, string SuppRef, string strDealerCode, object userState) {
            if ((this.CheckDuplicateSupplierReferenceOperationCompleted == null)) {
                this.CheckDuplicateSupplierReferenceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckDuplicateSupplierReferenceOperationCompleted);
            }
            // The asynchronous form does no bool conversion. The raw results array is passed on in
            // the completion args, and reading the answer from it is left to the args type.
            this.InvokeAsync("CheckDuplicateSupplierReference", new object[] {
                        SupplierID,
                        SuppRef,
                        strDealerCode}, this.CheckDuplicateSupplierReferenceOperationCompleted, userState);
        }
        
        private void OnCheckDuplicateSupplierReferenceOperationCompleted(object arg) {
            if ((this.CheckDuplicateSupplierReferenceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled should be checked here before the duplicate answer is read,
                // since a failed call carries them with no usable result.
                this.CheckDuplicateSupplierReferenceCompleted(this, new CheckDuplicateSupplierReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeCategoryList(string strDealerCode) {
            // Takes only the dealer code. Element 0 of the reply is returned as the category
            // DataSet.
            object[] results = this.Invoke("EmployeeCategoryList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeCategoryListAsync(string strDealerCode) {
            this.EmployeeCategoryListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeCategoryListAsync(string strDealerCode, object userState) {
            if ((this.EmployeeCategoryListOperationCompleted == null)) {
                this.EmployeeCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeCategoryListOperationCompleted);
            }
            // Uses the same one-element argument list as the blocking EmployeeCategoryList, so
            // both forms reach the same service operation.
            this.InvokeAsync("EmployeeCategoryList", new object[] {
                        strDealerCode}, this.EmployeeCategoryListOperationCompleted, userState);
        }
        
        private void OnEmployeeCategoryListOperationCompleted(object arg) {
            if ((this.EmployeeCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeCategoryListCompleted(this, new EmployeeCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the change set first and the dealer code second. The service's returned
            // DataSet is passed back to the caller as is.
            object[] results = this.Invoke("EmployeeCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.EmployeeCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.EmployeeCategorySaveOperationCompleted == null)) {
                this.EmployeeCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeCategorySaveOperationCompleted);
            }
            // Starts the save without blocking. Whether it succeeded is known only from Error in
            // the completion args, not from anything returned here.
            this.InvokeAsync("EmployeeCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.EmployeeCategorySaveOperationCompleted, userState);
        }
        
        private void OnEmployeeCategorySaveOperationCompleted(object arg) {
            if ((this.EmployeeCategorySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The employee-category save result reaches only subscribers of
                // EmployeeCategorySaveCompleted, with this client as the sender.
                this.EmployeeCategorySaveCompleted(this, new EmployeeCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierCategoryList(string strDealerCode) {
            // Follows the same single-DataSet rule as EmployeeCategoryList: the dealer code is the
            // only argument, and element 0 of the reply is cast to DataSet.
            object[] results = this.Invoke("SupplierCategoryList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierCategoryListAsync(string strDealerCode) {
            // Forwards the dealer code to the overload that also takes a user state, passing null
            // for it.
            this.SupplierCategoryListAsync(strDealerCode, null);
        }
    }
}
