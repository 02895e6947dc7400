/*
 * Calls a remote SOAP web service for customer, dealer, sale, customer-type and connection
 * lookups, and returns each reply as a DataSet. An operation appears in up to three forms. The
 * blocking form posts a positional argument array through Invoke and casts the first reply
 * element. The Async overload without userState forwards null. The Async overload with userState
 * starts InvokeAsync. For the async path, each operation keeps one SendOrPostCallback in a private
 * field, created on first use, and that callback raises the matching Completed event. The
 * cCalritroAuthenticationValue property is shared by every call on the instance whose method
 * carries a SoapHeaderAttribute naming it, so it must be set before such a call.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the callback that InvokeAsync runs when a DealerSearchWithVatNumberForDisplay call
        /// finishes. It stays null until the first Async call creates it, and that one delegate is
        /// then reused for every later call on this instance.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerSearchWithVatNumberForDisplayOperationCompleted;
        
        /// <summary>
        /// Each callback field from here down follows the same pattern for its own operation. The
        /// userState Async overload creates it lazily and hands it to InvokeAsync, so the
        /// completion lands in the matching On...OperationCompleted handler.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerSearchForDisplayWithEmailOperationCompleted;
        
        private System.Threading.SendOrPostCallback CustomerSearchForDisplayOperationCompleted;
        
        /// <summary>
        /// Belongs to the overload registered under the message name CustomerSearchForDisplay1, not
        /// to the plain CustomerSearchForDisplay. The two overloads share a .NET name but keep
        /// separate callbacks and events, so a subscriber to one never sees replies from the other.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerSearchForDisplay1OperationCompleted;
        
        private System.Threading.SendOrPostCallback CustomerListForSaleOperationCompleted;
        
        /// <summary>
        /// Serves the credit-terms overload of CustomerListForSale, registered as
        /// CustomerListForSale1. It is kept apart from CustomerListForSaleOperationCompleted so the
        /// two overloads raise different events.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerListForSale1OperationCompleted;
        
        private System.Threading.SendOrPostCallback CustomerSearchSaleAdvancedOperationCompleted;
        
        private System.Threading.SendOrPostCallback CustomerSearchSaleForIDOperationCompleted;
        
        /// <summary>
        /// Serves the credit-terms overload of CustomerSearchSaleForID, registered as
        /// CustomerSearchSaleForID1, alongside the plain CustomerSearchSaleForID callback above.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerSearchSaleForID1OperationCompleted;
        
        /// <summary>
        /// CustomerTypeList1 is the message name of the CustomerTypeList method below, so its
        /// callback, event and Async helpers all carry that name instead of the .NET method name.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerTypeList1OperationCompleted;
        
        private System.Threading.SendOrPostCallback CustomerConnectionSelectOperationCompleted;
        
        /// <summary>
        /// Completion callback for CustomerListForEmailing. It follows the same lazy create-once
        /// pattern as the other callback fields.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerListForEmailingOperationCompleted;
        
        /// <remarks/>
        public event DealerSearchWithVatNumberForDisplayCompletedEventHandler DealerSearchWithVatNumberForDisplayCompleted;
        
        /// <remarks/>
        public event CustomerSearchForDisplayWithEmailCompletedEventHandler CustomerSearchForDisplayWithEmailCompleted;
        
        /// <remarks/>
        public event CustomerSearchForDisplayCompletedEventHandler CustomerSearchForDisplayCompleted;
        
        /// <remarks/>
        public event CustomerSearchForDisplay1CompletedEventHandler CustomerSearchForDisplay1Completed;
        
        /// <remarks/>
        public event CustomerListForSaleCompletedEventHandler CustomerListForSaleCompleted;
        
        /// <remarks/>
        public event CustomerListForSale1CompletedEventHandler CustomerListForSale1Completed;
        
        /// <remarks/>
        public event CustomerSearchSaleAdvancedCompletedEventHandler CustomerSearchSaleAdvancedCompleted;
        
        /// <remarks/>
        public event CustomerSearchSaleForIDCompletedEventHandler CustomerSearchSaleForIDCompleted;
        
        /// <remarks/>
        public event CustomerSearchSaleForID1CompletedEventHandler CustomerSearchSaleForID1Completed;
        
        /// <remarks/>
        public event CustomerTypeList1CompletedEventHandler CustomerTypeList1Completed;
        
        /// <remarks/>
        public event CustomerConnectionSelectCompletedEventHandler CustomerConnectionSelectCompleted;
        
        /// <remarks/>
        public event CustomerListForEmailingCompletedEventHandler CustomerListForEmailingCompleted;
        
        /// <remarks/>
        public cCalritroAuthentication cCalritroAuthenticationValue { get; set; }
        
        /// <remarks/>
        public void DealerSearchWithVatNumberForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SourceID, string DealerCode, int ApprovalStatus, bool bDeleted, bool bShowAll, object userState) {
            // The delegate is built only the first time this runs on the instance; later calls
            // find the field set and reuse it, so every call to this operation reports through the
            // same handler.
            if ((this.DealerSearchWithVatNumberForDisplayOperationCompleted == null)) {
                this.DealerSearchWithVatNumberForDisplayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerSearchWithVatNumberForDisplayOperationCompleted);
            }
            // Arguments go by position. The array must list the 26 values in the order of the
            // parameters of the operation registered as DealerSearchWithVatNumberForDisplay,
            // because the serializer pairs them with that method's parameters by index, not by
            // name. InvokeAsync returns at once and the reply comes back later through the
            // callback, with userState carried along unchanged.
            this.InvokeAsync("DealerSearchWithVatNumberForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        VATNumber,
                        SourceID,
                        DealerCode,
                        ApprovalStatus,
                        bDeleted,
                        bShowAll}, this.DealerSearchWithVatNumberForDisplayOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs through the SendOrPostCallback passed to InvokeAsync. It is posted to the
        /// synchronization context captured when the call began, for example a UI thread, rather
        /// than on the thread that received the reply.
        /// </summary>
        private void OnDealerSearchWithVatNumberForDisplayOperationCompleted(object arg) {
            // With no subscriber, the reply is discarded without notice, including any server
            // fault held in Error.
            if ((this.DealerSearchWithVatNumberForDisplayCompleted != null)) {
                // The argument is an InvokeCompletedEventArgs because only InvokeAsync posts to
                // this private callback. Results carries the reply parts with the return value
                // first, and Error and Cancelled say whether those parts can be used.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, error, cancel flag and the caller's userState are passed through
                // unchanged. A fault from the server reaches subscribers as Error instead of being
                // thrown, unlike the blocking methods.
                this.DealerSearchWithVatNumberForDisplayCompleted(this, new DealerSearchWithVatNumberForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplayWithEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchForDisplayWithEmail(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string EmailAddress) {
            // Blocks until the server replies. Invoke looks up this method's SOAP attributes by
            // the string given, so it must equal the .NET method name, or the MessageName for an
            // overload. The 23 arguments must follow this signature's parameter order. Because of
            // the SoapHeader attribute, cCalritroAuthenticationValue is read at this moment and
            // written into the request header. A SOAP fault or transport error is thrown from
            // here.
            object[] results = this.Invoke("CustomerSearchForDisplayWithEmail", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll,
                        EmailAddress});
            // Index 0 of the reply array is the return value; this operation declares no out
            // parameters, so nothing else in the array is used.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplayWithEmailAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string EmailAddress) {
            // Convenience overload that passes null as userState. When several calls overlap,
            // their Completed events cannot be told apart by userState.
            this.CustomerSearchForDisplayWithEmailAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, EmailAddress, null);
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplayWithEmailAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string EmailAddress, object userState) {
            // Lazily creates the completion callback, as in every userState Async overload here,
            // so the delegate allocation happens only once per instance.
            if ((this.CustomerSearchForDisplayWithEmailOperationCompleted == null)) {
                this.CustomerSearchForDisplayWithEmailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchForDisplayWithEmailOperationCompleted);
            }
            // Uses the same operation name as the blocking method, so the request is built from
            // that method's attributes, authentication header included. The 23 values must stay in
            // exactly the order of that signature, with Birthday sixth and EmailAddress last.
            this.InvokeAsync("CustomerSearchForDisplayWithEmail", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll,
                        EmailAddress}, this.CustomerSearchForDisplayWithEmailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerSearchForDisplayWithEmailCompleted on the captured context. With no
        /// subscriber the result is dropped.
        /// </summary>
        private void OnCustomerSearchForDisplayWithEmailOperationCompleted(object arg) {
            if ((this.CustomerSearchForDisplayWithEmailCompleted != null)) {
                // Cast is sound because this callback is only ever registered with InvokeAsync in
                // the overload above.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply parts in the operation-specific event args so handlers can read
                // the DataSet without indexing the raw array themselves.
                this.CustomerSearchForDisplayWithEmailCompleted(this, new CustomerSearchForDisplayWithEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplay", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchForDisplay(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll) {
            // Same search as CustomerSearchForDisplayWithEmail without the EmailAddress filter. It
            // sends 22 arguments in the same order as that method's first 22.
            object[] results = this.Invoke("CustomerSearchForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll});
            // Returns the DataSet from index 0; any fault has already been thrown by Invoke, so
            // reaching this line means the call completed.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll) {
            // Forwards with null userState to the overload below.
            this.CustomerSearchForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, null);
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, object userState) {
            // First call on the instance stores the delegate; later calls reuse it.
            if ((this.CustomerSearchForDisplayOperationCompleted == null)) {
                this.CustomerSearchForDisplayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchForDisplayOperationCompleted);
            }
            // Operation name CustomerSearchForDisplay selects the 22-parameter blocking method,
            // not the 23-parameter overload that shares its .NET name. Adding a value here without
            // changing the name would misalign the array.
            this.InvokeAsync("CustomerSearchForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll}, this.CustomerSearchForDisplayOperationCompleted, userState);
        }
        
        /// <summary>
        /// Dispatches the completed CustomerSearchForDisplay call to its event on the context
        /// captured at call time.
        /// </summary>
        private void OnCustomerSearchForDisplayOperationCompleted(object arg) {
            if ((this.CustomerSearchForDisplayCompleted != null)) {
                // Only InvokeAsync posts to this callback, so the argument is
                // InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and userState pass straight to the subscriber, who must check
                // Error before using the result.
                this.CustomerSearchForDisplayCompleted(this, new CustomerSearchForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplayWithOpprtunityPhoneNo" +
            "", RequestElementName="CustomerSearchForDisplayWithOpprtunityPhoneNo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerSearchForDisplayWithOpprtunityPhoneNoResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerSearchForDisplay1")]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerSearchForDisplayWithOpprtunityPhoneNoResult")]
        public System.Data.DataSet CustomerSearchForDisplay(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string OpprPhoneNumber) {
            // This overload shares its .NET name with the 22-parameter search, so Invoke is given
            // the MessageName CustomerSearchForDisplay1 to pick it. On the wire, the request
            // element is CustomerSearchForDisplayWithOpprtunityPhoneNo and the result is read from
            // CustomerSearchForDisplayWithOpprtunityPhoneNoResult. OpprPhoneNumber is the 23rd and
            // last argument.
            object[] results = this.Invoke("CustomerSearchForDisplay1", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll,
                        OpprPhoneNumber});
            // Return value comes from the element named by the return XmlElementAttribute, and it
            // is still found at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplay1Async(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string OpprPhoneNumber) {
            // Async helpers are named after the message name, so this operation's async form is
            // CustomerSearchForDisplay1Async. It forwards null as userState.
            this.CustomerSearchForDisplay1Async(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, OpprPhoneNumber, null);
        }
        
        /// <remarks/>
        public void CustomerSearchForDisplay1Async(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, System.DateTime Birthday, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, int CustomerTypeID, int LoggingEmpID, string DealerCode, string NetworkReference, bool bDeleted, int AccountManagerID, int SourceID, bool bShowAll, string OpprPhoneNumber, object userState) {
            // Creates this overload's own callback once; it is kept separate from
            // CustomerSearchForDisplayOperationCompleted.
            if ((this.CustomerSearchForDisplay1OperationCompleted == null)) {
                this.CustomerSearchForDisplay1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchForDisplay1OperationCompleted);
            }
            // Passing CustomerSearchForDisplay1 makes InvokeAsync use the attributes of the
            // OpprPhoneNumber overload, wire element names and header included. The 23-value array
            // must match that overload.
            this.InvokeAsync("CustomerSearchForDisplay1", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Birthday,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        CustomerTypeID,
                        LoggingEmpID,
                        DealerCode,
                        NetworkReference,
                        bDeleted,
                        AccountManagerID,
                        SourceID,
                        bShowAll,
                        OpprPhoneNumber}, this.CustomerSearchForDisplay1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerSearchForDisplay1Completed, not CustomerSearchForDisplayCompleted, so
        /// subscribers must attach to the event that matches the overload they called.
        /// </summary>
        private void OnCustomerSearchForDisplay1OperationCompleted(object arg) {
            if ((this.CustomerSearchForDisplay1Completed != null)) {
                // Cast follows from the callback being registered only with InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Reply parts, error, cancel flag and userState reach the handler unchanged.
                this.CustomerSearchForDisplay1Completed(this, new CustomerSearchForDisplay1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerListForSale(int CustomerID, string DealerCode) {
            // Two arguments in signature order. There are no checks on this side, so a zero
            // CustomerID or null DealerCode reaches the serializer as given.
            object[] results = this.Invoke("CustomerListForSale", new object[] {
                        CustomerID,
                        DealerCode});
            // Index 0 is the DataSet returned by the server.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerListForSaleAsync(int CustomerID, string DealerCode) {
            // Forwards to the userState overload with null.
            this.CustomerListForSaleAsync(CustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerListForSaleAsync(int CustomerID, string DealerCode, object userState) {
            // Lazily creates the CustomerListForSale callback once per instance.
            if ((this.CustomerListForSaleOperationCompleted == null)) {
                this.CustomerListForSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListForSaleOperationCompleted);
            }
            // Operation name CustomerListForSale selects the two-parameter blocking method, so
            // only CustomerID and DealerCode are sent.
            this.InvokeAsync("CustomerListForSale", new object[] {
                        CustomerID,
                        DealerCode}, this.CustomerListForSaleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the finished CustomerListForSale call to its event on the captured context, or
        /// drops it when nobody has subscribed.
        /// </summary>
        private void OnCustomerListForSaleOperationCompleted(object arg) {
            if ((this.CustomerListForSaleCompleted != null)) {
                // Argument type is guaranteed by InvokeAsync being the only poster to this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply for subscribers without inspecting or rethrowing Error.
                this.CustomerListForSaleCompleted(this, new CustomerListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSaleWithCheckCreditTerms", RequestElementName="CustomerListForSaleWithCheckCreditTerms", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerListForSaleWithCheckCreditTermsResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerListForSale1")]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerListForSaleWithCheckCreditTermsResult")]
        public System.Data.DataSet CustomerListForSale(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            // MessageName CustomerListForSale1 picks this three-parameter overload. On the wire it
            // becomes CustomerListForSaleWithCheckCreditTerms. bCheckCreditTerms sits between
            // CustomerID and DealerCode, the order this signature declares, and moving it would
            // send values under the wrong elements.
            object[] results = this.Invoke("CustomerListForSale1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode});
            // DataSet is read from the CustomerListForSaleWithCheckCreditTermsResult element and
            // returned from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerListForSale1Async(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            // Async name follows the message name CustomerListForSale1 and forwards null
            // userState.
            this.CustomerListForSale1Async(CustomerID, bCheckCreditTerms, DealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerListForSale1Async(int CustomerID, bool bCheckCreditTerms, string DealerCode, object userState) {
            // Separate callback from the two-parameter overload so each raises its own event.
            if ((this.CustomerListForSale1OperationCompleted == null)) {
                this.CustomerListForSale1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListForSale1OperationCompleted);
            }
            // Three values in the order CustomerID, bCheckCreditTerms, DealerCode, matching the
            // overload registered as CustomerListForSale1.
            this.InvokeAsync("CustomerListForSale1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode}, this.CustomerListForSale1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerListForSale1Completed for replies to the credit-terms overload only.
        /// </summary>
        private void OnCustomerListForSale1OperationCompleted(object arg) {
            if ((this.CustomerListForSale1Completed != null)) {
                // Only InvokeAsync posts here, so the cast holds.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results and status through to the subscriber unchanged.
                this.CustomerListForSale1Completed(this, new CustomerListForSale1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleAdvance", RequestElementName="CustomerSearchSaleAdvance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerSearchSaleAdvanceResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerSearchSaleAdvanceResult")]
        public System.Data.DataSet CustomerSearchSaleAdvanced(string Name, string Postcode, string Mobile, string CustomerCode, string Company, string Phone, string Street, System.DateTime Birthday, string City, int CountryID, bool Active, int CustomerTypeID, string strDealerCode) {
            // There is no MessageName here, so the operation string is the plain .NET method name,
            // while the attribute sets the wire elements to CustomerSearchSaleAdvance and
            // CustomerSearchSaleAdvanceResult. Parameter order differs from the display searches,
            // with Postcode second, Company fifth and Birthday eighth, so the 13 values must
            // follow this signature and not those.
            object[] results = this.Invoke("CustomerSearchSaleAdvanced", new object[] {
                        Name,
                        Postcode,
                        Mobile,
                        CustomerCode,
                        Company,
                        Phone,
                        Street,
                        Birthday,
                        City,
                        CountryID,
                        Active,
                        CustomerTypeID,
                        strDealerCode});
            // Returns the reply DataSet from index 0; faults have already been thrown by Invoke.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchSaleAdvancedAsync(string Name, string Postcode, string Mobile, string CustomerCode, string Company, string Phone, string Street, System.DateTime Birthday, string City, int CountryID, bool Active, int CustomerTypeID, string strDealerCode) {
            // Forwards with null userState.
            this.CustomerSearchSaleAdvancedAsync(Name, Postcode, Mobile, CustomerCode, Company, Phone, Street, Birthday, City, CountryID, Active, CustomerTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchSaleAdvancedAsync(string Name, string Postcode, string Mobile, string CustomerCode, string Company, string Phone, string Street, System.DateTime Birthday, string City, int CountryID, bool Active, int CustomerTypeID, string strDealerCode, object userState) {
            // Creates the CustomerSearchSaleAdvanced callback on first use only.
            if ((this.CustomerSearchSaleAdvancedOperationCompleted == null)) {
                this.CustomerSearchSaleAdvancedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchSaleAdvancedOperationCompleted);
            }
            // The name given is the .NET method name, not the wire element name, because Invoke
            // resolves attributes by method name and the attribute maps it to
            // CustomerSearchSaleAdvance on the wire.
            this.InvokeAsync("CustomerSearchSaleAdvanced", new object[] {
                        Name,
                        Postcode,
                        Mobile,
                        CustomerCode,
                        Company,
                        Phone,
                        Street,
                        Birthday,
                        City,
                        CountryID,
                        Active,
                        CustomerTypeID,
                        strDealerCode}, this.CustomerSearchSaleAdvancedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Dispatches the finished advanced search to its event on the captured context.
        /// </summary>
        private void OnCustomerSearchSaleAdvancedOperationCompleted(object arg) {
            if ((this.CustomerSearchSaleAdvancedCompleted != null)) {
                // Cast is sound since this callback is only registered with InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the reply and status to subscribers without rethrowing Error.
                this.CustomerSearchSaleAdvancedCompleted(this, new CustomerSearchSaleAdvancedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleForID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchSaleForID(int CustomerID, string strDealerCode) {
            // Two arguments in signature order, CustomerID then strDealerCode, and the
            // authentication header is attached.
            object[] results = this.Invoke("CustomerSearchSaleForID", new object[] {
                        CustomerID,
                        strDealerCode});
            // Index 0 holds the DataSet reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchSaleForIDAsync(int CustomerID, string strDealerCode) {
            // Forwards with null userState.
            this.CustomerSearchSaleForIDAsync(CustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchSaleForIDAsync(int CustomerID, string strDealerCode, object userState) {
            // Lazily creates the CustomerSearchSaleForID callback once.
            if ((this.CustomerSearchSaleForIDOperationCompleted == null)) {
                this.CustomerSearchSaleForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchSaleForIDOperationCompleted);
            }
            // Operation name selects the two-parameter blocking method, so the credit-terms flag
            // is not sent.
            this.InvokeAsync("CustomerSearchSaleForID", new object[] {
                        CustomerID,
                        strDealerCode}, this.CustomerSearchSaleForIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerSearchSaleForIDCompleted only for the two-parameter overload.
        /// </summary>
        private void OnCustomerSearchSaleForIDOperationCompleted(object arg) {
            if ((this.CustomerSearchSaleForIDCompleted != null)) {
                // Argument type follows from InvokeAsync being the only poster.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, error, cancel flag and userState pass straight through.
                this.CustomerSearchSaleForIDCompleted(this, new CustomerSearchSaleForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleForIDWithCreditTerms", RequestElementName="CustomerSearchSaleForIDWithCreditTerms", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerSearchSaleForIDWithCreditTermsResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerSearchSaleForID1")]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerSearchSaleForIDWithCreditTermsResult")]
        public System.Data.DataSet CustomerSearchSaleForID(int CustomerID, bool bCheckCreditTerms, string strDealerCode) {
            // MessageName CustomerSearchSaleForID1 selects this overload, sent on the wire as
            // CustomerSearchSaleForIDWithCreditTerms. The three values follow this signature, with
            // bCheckCreditTerms in the middle.
            object[] results = this.Invoke("CustomerSearchSaleForID1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        strDealerCode});
            // Reads the DataSet from the CustomerSearchSaleForIDWithCreditTermsResult element,
            // returned at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchSaleForID1Async(int CustomerID, bool bCheckCreditTerms, string strDealerCode) {
            // Async name follows the message name and forwards null userState.
            this.CustomerSearchSaleForID1Async(CustomerID, bCheckCreditTerms, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchSaleForID1Async(int CustomerID, bool bCheckCreditTerms, string strDealerCode, object userState) {
            // Separate callback so the credit-terms overload raises its own event.
            if ((this.CustomerSearchSaleForID1OperationCompleted == null)) {
                this.CustomerSearchSaleForID1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchSaleForID1OperationCompleted);
            }
            // CustomerSearchSaleForID1 makes InvokeAsync use this overload's attributes and
            // three-parameter order.
            this.InvokeAsync("CustomerSearchSaleForID1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        strDealerCode}, this.CustomerSearchSaleForID1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerSearchSaleForID1Completed for the credit-terms overload only.
        /// </summary>
        private void OnCustomerSearchSaleForID1OperationCompleted(object arg) {
            if ((this.CustomerSearchSaleForID1Completed != null)) {
                // Cast holds because only InvokeAsync posts to this callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes everything through unchanged for the subscriber to check.
                this.CustomerSearchSaleForID1Completed(this, new CustomerSearchSaleForID1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerTypeListOverRide", RequestElementName="CustomerTypeListOverRide", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerTypeListOverRideResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerTypeList1")]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerTypeListOverRideResult")]
        public System.Data.DataSet CustomerTypeList(int CurtomerID, string strDealerCode) {
            // This method has no SoapHeader attribute, so cCalritroAuthenticationValue is not sent
            // with this request even when set. With wrapped literal parameters, the XML element
            // names come from the parameter names, so renaming CurtomerID would change the element
            // the server receives. MessageName CustomerTypeList1 maps to the wire element
            // CustomerTypeListOverRide.
            object[] results = this.Invoke("CustomerTypeList1", new object[] {
                        CurtomerID,
                        strDealerCode});
            // Returns the DataSet read from CustomerTypeListOverRideResult at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerTypeList1Async(int CurtomerID, string strDealerCode) {
            // Forwards with null userState; the helper carries the message name CustomerTypeList1.
            this.CustomerTypeList1Async(CurtomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerTypeList1Async(int CurtomerID, string strDealerCode, object userState) {
            // Lazily creates the CustomerTypeList1 callback once per instance.
            if ((this.CustomerTypeList1OperationCompleted == null)) {
                this.CustomerTypeList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerTypeList1OperationCompleted);
            }
            // Uses CustomerTypeList1 so the request is built from this method's attributes, which
            // means it also goes out without the authentication header.
            this.InvokeAsync("CustomerTypeList1", new object[] {
                        CurtomerID,
                        strDealerCode}, this.CustomerTypeList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerTypeList1Completed on the context captured at call time.
        /// </summary>
        private void OnCustomerTypeList1OperationCompleted(object arg) {
            if ((this.CustomerTypeList1Completed != null)) {
                // Only InvokeAsync posts here, so the argument is InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Reply parts and status reach the handler unchanged.
                this.CustomerTypeList1Completed(this, new CustomerTypeList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerConnectionSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerConnectionSelect(int CustomerID, bool bActive, bool bClawedBack, bool bExpired, bool bAll, string IMEI, string PhoneNumber, bool bTerminated, string strDealerCode) {
            // Like CustomerTypeList, this method has no SoapHeader attribute, so no authentication
            // header is attached. The nine values must follow this signature, with the four flags
            // bActive, bClawedBack, bExpired and bAll before IMEI and PhoneNumber, and bTerminated
            // after them.
            object[] results = this.Invoke("CustomerConnectionSelect", new object[] {
                        CustomerID,
                        bActive,
                        bClawedBack,
                        bExpired,
                        bAll,
                        IMEI,
                        PhoneNumber,
                        bTerminated,
                        strDealerCode});
            // Returns the DataSet reply from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerConnectionSelectAsync(int CustomerID, bool bActive, bool bClawedBack, bool bExpired, bool bAll, string IMEI, string PhoneNumber, bool bTerminated, string strDealerCode) {
            // Forwards with null userState.
            this.CustomerConnectionSelectAsync(CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerConnectionSelectAsync(int CustomerID, bool bActive, bool bClawedBack, bool bExpired, bool bAll, string IMEI, string PhoneNumber, bool bTerminated, string strDealerCode, object userState) {
            // Creates the CustomerConnectionSelect callback on first use only.
            if ((this.CustomerConnectionSelectOperationCompleted == null)) {
                this.CustomerConnectionSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerConnectionSelectOperationCompleted);
            }
            // Sends the same nine values in the same order as the blocking method, since
            // InvokeAsync uses that method's attributes.
            this.InvokeAsync("CustomerConnectionSelect", new object[] {
                        CustomerID,
                        bActive,
                        bClawedBack,
                        bExpired,
                        bAll,
                        IMEI,
                        PhoneNumber,
                        bTerminated,
                        strDealerCode}, this.CustomerConnectionSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Dispatches the finished connection query to its event, or drops it when nobody has
        /// subscribed.
        /// </summary>
        private void OnCustomerConnectionSelectOperationCompleted(object arg) {
            if ((this.CustomerConnectionSelectCompleted != null)) {
                // Cast is sound since only InvokeAsync registers this callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results, error, cancel flag and userState through unchanged.
                this.CustomerConnectionSelectCompleted(this, new CustomerConnectionSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForEmailing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerListForEmailing(int CustomerID, int EmailTypeID, string strDealerCode) {
            // Sends three values with the authentication header: CustomerID, EmailTypeID and
            // strDealerCode, in this signature's order. Both ints are value types, so a zero is
            // serialized and sent, not omitted.
            object[] results = this.Invoke("CustomerListForEmailing", new object[] {
                        CustomerID,
                        EmailTypeID,
                        strDealerCode});
            // Index 0 is the DataSet returned by the server.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerListForEmailingAsync(int CustomerID, int EmailTypeID, string strDealerCode) {
            // Forwards with null userState to the overload below.
            this.CustomerListForEmailingAsync(CustomerID, EmailTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerListForEmailingAsync(int CustomerID, int EmailTypeID, string strDealerCode, object userState) {
            // Lazily creates the CustomerListForEmailing callback once per instance.
            if ((this.CustomerListForEmailingOperationCompleted == null)) {
                this.CustomerListForEmailingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListForEmailingOperationCompleted);
            }
            // Same operation name and argument order as the blocking method, so the request
            // carries the same header and elements.
            this.InvokeAsync("CustomerListForEmailing", new object[] {
                        CustomerID,
                        EmailTypeID,
                        strDealerCode}, this.CustomerListForEmailingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerListForEmailingCompleted on the captured context. Without a subscriber,
        /// the reply and any Error are discarded.
        /// </summary>
        private void OnCustomerListForEmailingOperationCompleted(object arg) {
            if ((this.CustomerListForEmailingCompleted != null)) {
                // Argument is InvokeCompletedEventArgs because only InvokeAsync posts to this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply for subscribers, who must check Error and Cancelled before using
                // the result.
                this.CustomerListForEmailingCompleted(this, new CustomerListForEmailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
