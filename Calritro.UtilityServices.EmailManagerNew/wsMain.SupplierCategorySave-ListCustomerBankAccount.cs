#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts SupplierCategoryList without blocking the caller. strDealerCode is the only
        /// request argument. userState comes back unchanged in the completion args, so a caller
        /// with several of these calls in flight can tell which result belongs to which.
        /// </summary>
        public void SupplierCategoryListAsync(string strDealerCode, object userState) {
            // The callback field stays null until the first async call on this instance, and that
            // delegate is reused for every later call. It has to be set before InvokeAsync,
            // because it is the only route by which completion reaches
            // OnSupplierCategoryListOperationCompleted.
            if ((this.SupplierCategoryListOperationCompleted == null)) {
                this.SupplierCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierCategoryListOperationCompleted);
            }
            // The base class uses this name string to find the method metadata (action,
            // namespaces, parameter layout) for the request. It must therefore equal the name of
            // the attributed method on this class; renaming one without the other makes the call
            // fail at run time.
            this.InvokeAsync("SupplierCategoryList", new object[] {
                        strDealerCode}, this.SupplierCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The base class calls this when the request ends, whether it succeeded, failed or was
        /// cancelled. Errors are not thrown here; they arrive in the Error property of arg, whose
        /// Results holds the deserialized response values.
        /// </summary>
        private void OnSupplierCategoryListOperationCompleted(object arg) {
            // If nothing subscribes to SupplierCategoryListCompleted, the outcome is discarded
            // with no trace, errors included.
            if ((this.SupplierCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args take Results, Error, Cancelled and UserState in that order. This
                // lets handlers read a SupplierCategoryList-specific result instead of indexing
                // the raw object array.
                this.SupplierCategoryListCompleted(this, new SupplierCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action URI and both namespaces must match what the server publishes. Literal use
        /// means XmlSerializer writes the arguments as plain XML rather than SOAP-encoded. Wrapped
        /// style places them, as child elements named after the C# parameters, inside one
        /// SupplierCategorySave element in the request namespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Blocks the calling thread until the reply arrives; a SOAP fault from the server
            // surfaces here as a SoapException. The array must follow the method's parameter
            // order: dsChanges first, then strDealerCode.
            object[] results = this.Invoke("SupplierCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // results[0] holds the reply's return value. The DataSet handed back is a new object
            // deserialized from the reply, not dsChanges, so a caller that needs the saved state
            // must use this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState, so handlers cannot tell overlapping SupplierCategorySave calls
        /// apart by state. Use the overload with userState when more than one call may be in
        /// flight.
        /// </summary>
        public void SupplierCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SupplierCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The saved DataSet is not returned here; it is delivered later through
        /// SupplierCategorySaveCompleted.
        /// </summary>
        public void SupplierCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // InvokeAsync captures the calling thread's synchronization context. In a UI
            // application the completion handler below therefore runs on the thread that started
            // the call, and the lazily created callback is what that context invokes.
            if ((this.SupplierCategorySaveOperationCompleted == null)) {
                this.SupplierCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierCategorySaveOperationCompleted);
            }
            // Uses the same argument order as the blocking SupplierCategorySave, because both are
            // serialized against the layout described by that method's attribute.
            this.InvokeAsync("SupplierCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SupplierCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to SupplierCategorySaveCompleted subscribers. A failed save shows up
        /// only as a non-null Error in the args, never as an exception at this point.
        /// </summary>
        private void OnSupplierCategorySaveOperationCompleted(object arg) {
            if ((this.SupplierCategorySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // SupplierCategorySaveCompletedEventArgs carries Results, Error, Cancelled and
                // UserState over unchanged from the base args.
                this.SupplierCategorySaveCompleted(this, new SupplierCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Uses the same literal, wrapped document style as the other operations in this class. The
        /// request element ContactCommunicationSelect holds the children Table, ContactID and
        /// strDealerCode, in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactCommunicationSelect(string Table, int ContactID, string strDealerCode) {
            // Worked example: ContactCommunicationSelect("T1", 42, "D01") boxes 42 into the array
            // and sends Table=T1, ContactID=42 and strDealerCode=D01 as child elements. The
            // DataSet in the reply becomes results[0].
            object[] results = this.Invoke("ContactCommunicationSelect", new object[] {
                        Table,
                        ContactID,
                        strDealerCode});
            // Casting a null results[0] to DataSet gives null rather than an exception, so a reply
            // with no DataSet reaches the caller as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all arguments with a null userState.
        /// </summary>
        public void ContactCommunicationSelectAsync(string Table, int ContactID, string strDealerCode) {
            this.ContactCommunicationSelectAsync(Table, ContactID, strDealerCode, null);
        }
        
        /// <summary>
        /// The result of this call is raised through ContactCommunicationSelectCompleted. ContactID
        /// is boxed into the argument array, just as in the blocking method.
        /// </summary>
        public void ContactCommunicationSelectAsync(string Table, int ContactID, string strDealerCode, object userState) {
            // Lazy creation keeps one delegate per operation per proxy instance.
            if ((this.ContactCommunicationSelectOperationCompleted == null)) {
                this.ContactCommunicationSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactCommunicationSelectOperationCompleted);
            }
            // Each operation shown has its own callback field and handler. Completions of
            // different operations are therefore routed to different events even when they
            // overlap.
            this.InvokeAsync("ContactCommunicationSelect", new object[] {
                        Table,
                        ContactID,
                        strDealerCode}, this.ContactCommunicationSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished ContactCommunicationSelect call. The cast of arg relies on
        /// the base class passing an InvokeCompletedEventArgs to callbacks registered through
        /// InvokeAsync.
        /// </summary>
        private void OnContactCommunicationSelectOperationCompleted(object arg) {
            if ((this.ContactCommunicationSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers get the typed args even when Error is set or the call was cancelled, so
                // they should check both before reading the result.
                this.ContactCommunicationSelectCompleted(this, new ContactCommunicationSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ContactSelect takes a contact id and a dealer code. In Wrapped style the element names
        /// come from these parameter names, so renaming ContactID or strDealerCode changes the XML
        /// the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactSelect(int ContactID, string strDealerCode) {
            // Worked example: ContactSelect(7, "D01") sends ContactID=7 and strDealerCode=D01, and
            // the thread waits until the response has been parsed.
            object[] results = this.Invoke("ContactSelect", new object[] {
                        ContactID,
                        strDealerCode});
            // The reply's DataSet is returned as-is; a null results[0] becomes a null return.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ContactSelectAsync(int ContactID, string strDealerCode) {
            this.ContactSelectAsync(ContactID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ContactSelect in the background. The DataSet becomes available through
        /// ContactSelectCompleted once the response has been parsed.
        /// </summary>
        public void ContactSelectAsync(int ContactID, string strDealerCode, object userState) {
            // The delegate is created only on the first async ContactSelect for this instance.
            if ((this.ContactSelectOperationCompleted == null)) {
                this.ContactSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactSelectOperationCompleted);
            }
            this.InvokeAsync("ContactSelect", new object[] {
                        ContactID,
                        strDealerCode}, this.ContactSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ContactSelectCompleted with the base results. Cancelled is copied through, so
        /// handlers should check it, along with Error, before using the result.
        /// </summary>
        private void OnContactSelectOperationCompleted(object arg) {
            if ((this.ContactSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactSelectCompleted(this, new ContactSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ContactList sends four values. XmlSerializer writes bPrimaryContact as the xsd:boolean
        /// text true or false.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactList(int OwnerID, int ObjectTypeID, bool bPrimaryContact, string strDealerCode) {
            // Worked example: ContactList(5, 2, true, "D01") produces the child elements
            // OwnerID=5, ObjectTypeID=2, bPrimaryContact=true and strDealerCode=D01 inside
            // ContactList, in that order, and blocks until the reply arrives.
            object[] results = this.Invoke("ContactList", new object[] {
                        OwnerID,
                        ObjectTypeID,
                        bPrimaryContact,
                        strDealerCode});
            // The first element of the results array is the DataSet the server returned for the
            // list.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all four arguments unchanged, with a null userState.
        /// </summary>
        public void ContactListAsync(int OwnerID, int ObjectTypeID, bool bPrimaryContact, string strDealerCode) {
            this.ContactListAsync(OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode, null);
        }
        
        /// <summary>
        /// Argument order matches the synchronous ContactList, so both produce identical request
        /// bodies.
        /// </summary>
        public void ContactListAsync(int OwnerID, int ObjectTypeID, bool bPrimaryContact, string strDealerCode, object userState) {
            if ((this.ContactListOperationCompleted == null)) {
                this.ContactListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactListOperationCompleted);
            }
            this.InvokeAsync("ContactList", new object[] {
                        OwnerID,
                        ObjectTypeID,
                        bPrimaryContact,
                        strDealerCode}, this.ContactListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the generic completion into ContactListCompletedEventArgs for ContactListCompleted
        /// handlers.
        /// </summary>
        private void OnContactListOperationCompleted(object arg) {
            if ((this.ContactListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactListCompleted(this, new ContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action URI is a string concatenated with an empty string. Both are constants, so the
        /// attribute still receives one compile-time string identical to the plain URI.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelectAllWithoutPrimaryContact" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactSelectAllWithoutPrimaryContact(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            // This method has the same three-argument shape as ContactSelectAll and
            // ContactCommunicationForOwner. The name string alone decides which action and
            // metadata the base class uses, so the three share a parameter shape but not a target.
            object[] results = this.Invoke("ContactSelectAllWithoutPrimaryContact", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode});
            // Returns the reply's DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ContactSelectAllWithoutPrimaryContactAsync(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            this.ContactSelectAllWithoutPrimaryContactAsync(iOwnerID, iObjectTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Completion arrives through ContactSelectAllWithoutPrimaryContactCompleted via the
        /// handler below.
        /// </summary>
        public void ContactSelectAllWithoutPrimaryContactAsync(int iOwnerID, int iObjectTypeID, string strDealerCode, object userState) {
            if ((this.ContactSelectAllWithoutPrimaryContactOperationCompleted == null)) {
                this.ContactSelectAllWithoutPrimaryContactOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactSelectAllWithoutPrimaryContactOperationCompleted);
            }
            this.InvokeAsync("ContactSelectAllWithoutPrimaryContact", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode}, this.ContactSelectAllWithoutPrimaryContactOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the base args in ContactSelectAllWithoutPrimaryContactCompletedEventArgs; if no
        /// handler is attached, the result is dropped.
        /// </summary>
        private void OnContactSelectAllWithoutPrimaryContactOperationCompleted(object arg) {
            if ((this.ContactSelectAllWithoutPrimaryContactCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactSelectAllWithoutPrimaryContactCompleted(this, new ContactSelectAllWithoutPrimaryContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ContactSelectAll has the same parameters as ContactSelectAllWithoutPrimaryContact
        /// (iOwnerID, iObjectTypeID, strDealerCode); only the action and element name differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelectAll", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactSelectAll(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            // Worked example: ContactSelectAll(5, 2, "D01") sends iOwnerID=5, iObjectTypeID=2 and
            // strDealerCode=D01, then returns the reply's DataSet from results[0].
            object[] results = this.Invoke("ContactSelectAll", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ContactSelectAllAsync(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            this.ContactSelectAllAsync(iOwnerID, iObjectTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Its result is delivered through ContactSelectAllCompleted, not returned.
        /// </summary>
        public void ContactSelectAllAsync(int iOwnerID, int iObjectTypeID, string strDealerCode, object userState) {
            if ((this.ContactSelectAllOperationCompleted == null)) {
                this.ContactSelectAllOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactSelectAllOperationCompleted);
            }
            this.InvokeAsync("ContactSelectAll", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode}, this.ContactSelectAllOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the four completion values into ContactSelectAllCompletedEventArgs.
        /// </summary>
        private void OnContactSelectAllOperationCompleted(object arg) {
            if ((this.ContactSelectAllCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactSelectAllCompleted(this, new ContactSelectAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ContactUpdate uploads a DataSet. XmlSerializer writes DS into the request body, so the
        /// request size grows with the rows in DS.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactUpdate(System.Data.DataSet DS, string ObjectType, string strDealerCode) {
            // The order is DS, ObjectType, strDealerCode. A SoapException is thrown here if the
            // server faults on the update.
            object[] results = this.Invoke("ContactUpdate", new object[] {
                        DS,
                        ObjectType,
                        strDealerCode});
            // The returned DataSet is deserialized from the reply and is a separate object from
            // DS.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ContactUpdateAsync(System.Data.DataSet DS, string ObjectType, string strDealerCode) {
            this.ContactUpdateAsync(DS, ObjectType, strDealerCode, null);
        }
        
        /// <summary>
        /// The updated DataSet reaches ContactUpdateCompleted handlers inside the typed args.
        /// </summary>
        public void ContactUpdateAsync(System.Data.DataSet DS, string ObjectType, string strDealerCode, object userState) {
            if ((this.ContactUpdateOperationCompleted == null)) {
                this.ContactUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactUpdateOperationCompleted);
            }
            this.InvokeAsync("ContactUpdate", new object[] {
                        DS,
                        ObjectType,
                        strDealerCode}, this.ContactUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes Error through unchanged, so a failed update is visible only to handlers that
        /// check it.
        /// </summary>
        private void OnContactUpdateOperationCompleted(object arg) {
            if ((this.ContactUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactUpdateCompleted(this, new ContactUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ContactCommunicationForOwner takes owner and object type ids plus the dealer code, like
        /// ContactSelectAll, but targets its own action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationForOwner", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContactCommunicationForOwner(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            // Worked example: ContactCommunicationForOwner(5, 2, "D01") sends iOwnerID=5,
            // iObjectTypeID=2 and strDealerCode=D01.
            object[] results = this.Invoke("ContactCommunicationForOwner", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ContactCommunicationForOwnerAsync(int iOwnerID, int iObjectTypeID, string strDealerCode) {
            this.ContactCommunicationForOwnerAsync(iOwnerID, iObjectTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Completion is routed to ContactCommunicationForOwnerCompleted through a callback created
        /// once per instance.
        /// </summary>
        public void ContactCommunicationForOwnerAsync(int iOwnerID, int iObjectTypeID, string strDealerCode, object userState) {
            if ((this.ContactCommunicationForOwnerOperationCompleted == null)) {
                this.ContactCommunicationForOwnerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactCommunicationForOwnerOperationCompleted);
            }
            this.InvokeAsync("ContactCommunicationForOwner", new object[] {
                        iOwnerID,
                        iObjectTypeID,
                        strDealerCode}, this.ContactCommunicationForOwnerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds ContactCommunicationForOwnerCompletedEventArgs from the base results.
        /// </summary>
        private void OnContactCommunicationForOwnerOperationCompleted(object arg) {
            if ((this.ContactCommunicationForOwnerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactCommunicationForOwnerCompleted(this, new ContactCommunicationForOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action URI, the element name and the string passed to Invoke all use
        /// ContactWithMarketingFalgsUpdate exactly as written. Changing the spelling in only one
        /// place makes them disagree, and the call fails.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactWithMarketingFalgsUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ContactWithMarketingFalgsUpdate(int iOwnerID, bool bMarketingStatus, string strDealerCode) {
            // bMarketingStatus is sent as xsd:boolean text, and the reply's single value comes
            // back boxed in results[0].
            object[] results = this.Invoke("ContactWithMarketingFalgsUpdate", new object[] {
                        iOwnerID,
                        bMarketingStatus,
                        strDealerCode});
            // The bool cast unboxes the value and needs a boolean in results[0]; the DataSet casts
            // elsewhere in this class pass null through instead.
            return ((bool)(results[0]));
        }
        
        public void ContactWithMarketingFalgsUpdateAsync(int iOwnerID, bool bMarketingStatus, string strDealerCode) {
            this.ContactWithMarketingFalgsUpdateAsync(iOwnerID, bMarketingStatus, strDealerCode, null);
        }
        
        /// <summary>
        /// Subscribers of ContactWithMarketingFalgsUpdateCompleted receive the bool inside the
        /// typed args rather than as a return value.
        /// </summary>
        public void ContactWithMarketingFalgsUpdateAsync(int iOwnerID, bool bMarketingStatus, string strDealerCode, object userState) {
            if ((this.ContactWithMarketingFalgsUpdateOperationCompleted == null)) {
                this.ContactWithMarketingFalgsUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactWithMarketingFalgsUpdateOperationCompleted);
            }
            this.InvokeAsync("ContactWithMarketingFalgsUpdate", new object[] {
                        iOwnerID,
                        bMarketingStatus,
                        strDealerCode}, this.ContactWithMarketingFalgsUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ContactWithMarketingFalgsUpdateCompleted with the same four values every handler
        /// here forwards.
        /// </summary>
        private void OnContactWithMarketingFalgsUpdateOperationCompleted(object arg) {
            if ((this.ContactWithMarketingFalgsUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContactWithMarketingFalgsUpdateCompleted(this, new ContactWithMarketingFalgsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// CommunicationTypeList and FileFormatList share the (iID, strDealerCode) shape and differ
        /// only in action and element names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommunicationTypeList(int iID, string strDealerCode) {
            // Worked example: CommunicationTypeList(3, "D01") sends iID=3 and strDealerCode=D01
            // inside a CommunicationTypeList element.
            object[] results = this.Invoke("CommunicationTypeList", new object[] {
                        iID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CommunicationTypeListAsync(int iID, string strDealerCode) {
            this.CommunicationTypeListAsync(iID, strDealerCode, null);
        }
        
        /// <summary>
        /// The result is delivered through CommunicationTypeListCompleted.
        /// </summary>
        public void CommunicationTypeListAsync(int iID, string strDealerCode, object userState) {
            if ((this.CommunicationTypeListOperationCompleted == null)) {
                this.CommunicationTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommunicationTypeListOperationCompleted);
            }
            this.InvokeAsync("CommunicationTypeList", new object[] {
                        iID,
                        strDealerCode}, this.CommunicationTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion into CommunicationTypeListCompletedEventArgs.
        /// </summary>
        private void OnCommunicationTypeListOperationCompleted(object arg) {
            if ((this.CommunicationTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommunicationTypeListCompleted(this, new CommunicationTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileFormatList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FileFormatList(int iID, string strDealerCode) {
            // Worked example: FileFormatList(3, "D01") sends the same two values as
            // CommunicationTypeList but under the FileFormatList element and action.
            object[] results = this.Invoke("FileFormatList", new object[] {
                        iID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void FileFormatListAsync(int iID, string strDealerCode) {
            this.FileFormatListAsync(iID, strDealerCode, null);
        }
        
        /// <summary>
        /// The delegate is created on the first FileFormatListAsync call and reused after that.
        /// </summary>
        public void FileFormatListAsync(int iID, string strDealerCode, object userState) {
            if ((this.FileFormatListOperationCompleted == null)) {
                this.FileFormatListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFileFormatListOperationCompleted);
            }
            this.InvokeAsync("FileFormatList", new object[] {
                        iID,
                        strDealerCode}, this.FileFormatListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FileFormatListCompleted only when a handler is attached.
        /// </summary>
        private void OnFileFormatListOperationCompleted(object arg) {
            if ((this.FileFormatListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.FileFormatListCompleted(this, new FileFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// CustomerCategoryList puts the string sCustomerType between iID and strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCategoryList(int iID, string sCustomerType, string strDealerCode) {
            // The array order iID, sCustomerType, strDealerCode must stay aligned with the
            // parameter list, because each value is serialized under the element for its position.
            object[] results = this.Invoke("CustomerCategoryList", new object[] {
                        iID,
                        sCustomerType,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerCategoryListAsync(int iID, string sCustomerType, string strDealerCode) {
            this.CustomerCategoryListAsync(iID, sCustomerType, strDealerCode, null);
        }
        
        public void CustomerCategoryListAsync(int iID, string sCustomerType, string strDealerCode, object userState) {
            if ((this.CustomerCategoryListOperationCompleted == null)) {
                this.CustomerCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCategoryListOperationCompleted);
            }
            // Same three values in the same order as the blocking CustomerCategoryList.
            this.InvokeAsync("CustomerCategoryList", new object[] {
                        iID,
                        sCustomerType,
                        strDealerCode}, this.CustomerCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the base args in CustomerCategoryListCompletedEventArgs.
        /// </summary>
        private void OnCustomerCategoryListOperationCompleted(object arg) {
            if ((this.CustomerCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerCategoryListCompleted(this, new CustomerCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// CustomerCategorySave uploads dsChanges together with sCustomertypeID. That value is
        /// passed as a string, so no numeric check happens on this side before sending.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCategorySave(System.Data.DataSet dsChanges, string sCustomertypeID, string strDealerCode) {
            // The order is dsChanges, sCustomertypeID, strDealerCode.
            object[] results = this.Invoke("CustomerCategorySave", new object[] {
                        dsChanges,
                        sCustomertypeID,
                        strDealerCode});
            // Returns a DataSet deserialized from the reply, separate from dsChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerCategorySaveAsync(System.Data.DataSet dsChanges, string sCustomertypeID, string strDealerCode) {
            this.CustomerCategorySaveAsync(dsChanges, sCustomertypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The saved DataSet arrives through CustomerCategorySaveCompleted.
        /// </summary>
        public void CustomerCategorySaveAsync(System.Data.DataSet dsChanges, string sCustomertypeID, string strDealerCode, object userState) {
            if ((this.CustomerCategorySaveOperationCompleted == null)) {
                this.CustomerCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCategorySaveOperationCompleted);
            }
            this.InvokeAsync("CustomerCategorySave", new object[] {
                        dsChanges,
                        sCustomertypeID,
                        strDealerCode}, this.CustomerCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Error and Cancelled are passed through, so a failed save is seen only by handlers that
        /// check them.
        /// </summary>
        private void OnCustomerCategorySaveOperationCompleted(object arg) {
            if ((this.CustomerCategorySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerCategorySaveCompleted(this, new CustomerCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// CustomerReport takes six arguments, more than any other call here. bActive is a string,
        /// not a bool, so whatever text the caller supplies is sent as-is. The dealer code
        /// parameter is named DealerCode, and that becomes its element name under Wrapped style.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerReport(string Name, string CompanyName, string PostCode, string bActive, string DealerCode, int AccManager) {
            // Worked example: CustomerReport("A", "B", "PC1", "1", "D01", 9) sends Name,
            // CompanyName, PostCode, bActive, DealerCode and AccManager as six child elements in
            // that order. AccManager=9 is the only boxed int.
            object[] results = this.Invoke("CustomerReport", new object[] {
                        Name,
                        CompanyName,
                        PostCode,
                        bActive,
                        DealerCode,
                        AccManager});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerReportAsync(string Name, string CompanyName, string PostCode, string bActive, string DealerCode, int AccManager) {
            this.CustomerReportAsync(Name, CompanyName, PostCode, bActive, DealerCode, AccManager, null);
        }
        
        /// <summary>
        /// All six arguments and userState are handed to InvokeAsync in the blocking method's
        /// order.
        /// </summary>
        public void CustomerReportAsync(string Name, string CompanyName, string PostCode, string bActive, string DealerCode, int AccManager, object userState) {
            if ((this.CustomerReportOperationCompleted == null)) {
                this.CustomerReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerReportOperationCompleted);
            }
            this.InvokeAsync("CustomerReport", new object[] {
                        Name,
                        CompanyName,
                        PostCode,
                        bActive,
                        DealerCode,
                        AccManager}, this.CustomerReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerReportCompleted with the report DataSet inside the typed args.
        /// </summary>
        private void OnCustomerReportOperationCompleted(object arg) {
            if ((this.CustomerReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerReportCompleted(this, new CustomerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The parameters CustomerID and DealerCode define the element names. Unlike most
        /// operations here, the dealer code element is DealerCode, not strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerOutstandingAmountDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerOutstandingAmountDetail(int CustomerID, string DealerCode) {
            // Worked example: CustomerOutstandingAmountDetail(12, "D01") sends CustomerID=12 and
            // DealerCode=D01.
            object[] results = this.Invoke("CustomerOutstandingAmountDetail", new object[] {
                        CustomerID,
                        DealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerOutstandingAmountDetailAsync(int CustomerID, string DealerCode) {
            this.CustomerOutstandingAmountDetailAsync(CustomerID, DealerCode, null);
        }
        
        /// <summary>
        /// The result is delivered through CustomerOutstandingAmountDetailCompleted.
        /// </summary>
        public void CustomerOutstandingAmountDetailAsync(int CustomerID, string DealerCode, object userState) {
            if ((this.CustomerOutstandingAmountDetailOperationCompleted == null)) {
                this.CustomerOutstandingAmountDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerOutstandingAmountDetailOperationCompleted);
            }
            this.InvokeAsync("CustomerOutstandingAmountDetail", new object[] {
                        CustomerID,
                        DealerCode}, this.CustomerOutstandingAmountDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the base completion values into
        /// CustomerOutstandingAmountDetailCompletedEventArgs.
        /// </summary>
        private void OnCustomerOutstandingAmountDetailOperationCompleted(object arg) {
            if ((this.CustomerOutstandingAmountDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerOutstandingAmountDetailCompleted(this, new CustomerOutstandingAmountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ExistingBankDetailsFor sends BankSortCord and AccountNumber as strings. Leading zeros in
        /// either value are kept, because the client does no numeric conversion.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingBankDetailsFor", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExistingBankDetailsFor(string BankSortCord, string AccountNumber, string strDealerCode) {
            // Worked example: ExistingBankDetailsFor("012", "0045", "D01") sends the texts 012 and
            // 0045 unchanged, followed by strDealerCode=D01.
            object[] results = this.Invoke("ExistingBankDetailsFor", new object[] {
                        BankSortCord,
                        AccountNumber,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ExistingBankDetailsForAsync(string BankSortCord, string AccountNumber, string strDealerCode) {
            this.ExistingBankDetailsForAsync(BankSortCord, AccountNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet result reaches ExistingBankDetailsForCompleted handlers through the callback
        /// set up here.
        /// </summary>
        public void ExistingBankDetailsForAsync(string BankSortCord, string AccountNumber, string strDealerCode, object userState) {
            if ((this.ExistingBankDetailsForOperationCompleted == null)) {
                this.ExistingBankDetailsForOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExistingBankDetailsForOperationCompleted);
            }
            this.InvokeAsync("ExistingBankDetailsFor", new object[] {
                        BankSortCord,
                        AccountNumber,
                        strDealerCode}, this.ExistingBankDetailsForOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ExistingBankDetailsForCompleted with Results, Error, Cancelled and UserState.
        /// </summary>
        private void OnExistingBankDetailsForOperationCompleted(object arg) {
            if ((this.ExistingBankDetailsForCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ExistingBankDetailsForCompleted(this, new ExistingBankDetailsForCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ListCustomerBankAccount takes a customer id and a dealer code and returns the reply's
        /// DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCustomerBankAccount", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCustomerBankAccount(int CustomerID, string strDealerCode) {
            // Worked example: ListCustomerBankAccount(12, "D01") sends CustomerID=12 and
            // strDealerCode=D01, then blocks until the reply is parsed.
            object[] results = this.Invoke("ListCustomerBankAccount", new object[] {
                        CustomerID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, so overlapping calls cannot be told apart by state.
        /// </summary>
        public void ListCustomerBankAccountAsync(int CustomerID, string strDealerCode) {
            this.ListCustomerBankAccountAsync(CustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the callback on first use, pointing at
        /// OnListCustomerBankAccountOperationCompleted, then starts the request. Subscribers get
        /// the result only through that handler.
        /// </summary>
        public void ListCustomerBankAccountAsync(int CustomerID, string strDealerCode, object userState) {
            if ((this.ListCustomerBankAccountOperationCompleted == null)) {
                this.ListCustomerBankAccountOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCustomerBankAccountOperationCompleted);
            }
            this.InvokeAsync("ListCustomerBankAccount", new object[] {
                        CustomerID,
                        strDealerCode}, this.ListCustomerBankAccountOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
