/*
 * Exposes remote SOAP operations for invoices and supplier returns as ordinary methods on the
 * partial proxy class. Each operation follows one pattern. A blocking method passes the operation
 * name and a positional argument array to Invoke and casts the returned entries. A short async
 * overload forwards a null userState to a full overload. The full overload lazily caches a
 * SendOrPostCallback in a per-operation field and starts InvokeAsync. A private completion method
 * then unpacks the InvokeCompletedEventArgs and raises that operation's typed event if anyone is
 * subscribed. State shared across calls is limited to those cached delegates, the completed events
 * and the authentication header member read by the lookup call. The two transaction updates also
 * round-trip ref values through the response.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Data;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void InvoiceReportAsync(System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            // The completion callback is built only on the first async call and kept in
            // InvoiceReportOperationCompleted. Every later InvoiceReport call on this instance
            // reuses that same delegate, so all of them report through
            // OnInvoiceReportOperationCompleted.
            if ((this.InvoiceReportOperationCompleted == null)) {
                // InvokeAsync expects a SendOrPostCallback. The base class posts it through the
                // synchronization context captured when the call starts, so under a UI or ASP.NET
                // context the handler runs there rather than on a network thread.
                this.InvoiceReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceReportOperationCompleted);
            }
            // The string must match the name of a method on this class that carries the SOAP
            // method attribute, because the base class finds the message shape by that name. The
            // values are matched to that method's parameters by position, so FromDate, ToDate and
            // strDealerCode must keep this order. A non-null userState must also be unique among
            // calls still pending on this proxy, or InvokeAsync throws.
            this.InvokeAsync("InvoiceReport", new object[] {
                        FromDate,
                        ToDate,
                        strDealerCode}, this.InvoiceReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each InvoiceReport call that finishes, whether it succeeded, failed or was
        /// cancelled. The base class passes the completion data in arg.
        /// </summary>
        private void OnInvoiceReportOperationCompleted(object arg) {
            // If no handler is attached at the moment the call finishes, nothing is raised, and
            // the result, any error or a cancellation is dropped without trace.
            if ((this.InvoiceReportCompletedEvent != null)) {
                // The cast holds because InvokeAsync hands its callback an
                // InvokeCompletedEventArgs. A failed request arrives here with Error set instead
                // of throwing on the caller's thread.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The Results array, Error, Cancelled flag and the caller's userState are passed
                // on unchanged, so a handler can tell concurrent calls apart by userState. The
                // null-conditional call skips raising if the last handler was removed after the
                // check above.
                this.InvoiceReportCompletedEvent?.Invoke(this, new InvoiceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleEmployeeInInvoice", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ChangeSaleEmployeeInInvoice(int InvoiceID, int EmployeeID, int UpdatedEmployeeID, string strDealerCode) {
            // Blocks the calling thread until the response arrives or the request fails. A SOAP
            // fault or transport error is thrown from this line, so the cast below is reached only
            // when a response was read.
            object[] results = this.Invoke("ChangeSaleEmployeeInInvoice", new object[] {
                        InvoiceID,
                        EmployeeID,
                        UpdatedEmployeeID,
                        strDealerCode});
            // Invoke returns the method's return value first, then any ref or out values. This
            // operation has none of those, so index 0 is the only entry and holds the server's
            // bool.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ChangeSaleEmployeeInInvoiceAsync(int InvoiceID, int EmployeeID, int UpdatedEmployeeID, string strDealerCode) {
            // Passing null as userState gives the completed event nothing to tell overlapping
            // ChangeSaleEmployeeInInvoice calls apart by. Callers that start several at once
            // should use the overload that takes userState.
            this.ChangeSaleEmployeeInInvoiceAsync(InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ChangeSaleEmployeeInInvoiceAsync(int InvoiceID, int EmployeeID, int UpdatedEmployeeID, string strDealerCode, object userState) {
            // Same lazy caching as the other async wrappers.
            // ChangeSaleEmployeeInInvoiceOperationCompleted is assigned once and then shared by
            // every ChangeSaleEmployeeInInvoice call made through this instance.
            if ((this.ChangeSaleEmployeeInInvoiceOperationCompleted == null)) {
                this.ChangeSaleEmployeeInInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChangeSaleEmployeeInInvoiceOperationCompleted);
            }
            // The values must stay in the order InvoiceID, EmployeeID, UpdatedEmployeeID,
            // strDealerCode, matching the blocking method's parameters. Swapping the two employee
            // ids would still compile but would send each id under the other's element.
            this.InvokeAsync("ChangeSaleEmployeeInInvoice", new object[] {
                        InvoiceID,
                        EmployeeID,
                        UpdatedEmployeeID,
                        strDealerCode}, this.ChangeSaleEmployeeInInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked through the cached callback for each completed ChangeSaleEmployeeInInvoice call,
        /// including failed and cancelled ones.
        /// </summary>
        private void OnChangeSaleEmployeeInInvoiceOperationCompleted(object arg) {
            if ((this.ChangeSaleEmployeeInInvoiceCompletedEvent != null)) {
                // Error and Cancelled must be checked by handlers before the bool in Results is
                // used, since a failed call still reaches this point.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // When Error is null, the server's bool is at Results[0], the same position the
                // blocking method reads.
                this.ChangeSaleEmployeeInInvoiceCompletedEvent?.Invoke(this, new ChangeSaleEmployeeInInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceDateUpdate", RequestNamespace="h" +
            "ttp://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool InvoiceDateUpdate(int InvoiceID, System.DateTime InvoiceDate, int SaleOrderID, string strDealerCode) {
            // InvoiceDate is written as an xs:dateTime by the XML serializer, so its DateTimeKind
            // decides whether a UTC marker, a local offset or neither is sent. SaleOrderID travels
            // in third position, between the date and the dealer code.
            object[] results = this.Invoke("InvoiceDateUpdate", new object[] {
                        InvoiceID,
                        InvoiceDate,
                        SaleOrderID,
                        strDealerCode});
            // As in the other bool operations, results[0] is the only value this response carries.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void InvoiceDateUpdateAsync(int InvoiceID, System.DateTime InvoiceDate, int SaleOrderID, string strDealerCode) {
            // Forwards with a null userState, so this overload can be called without creating a
            // state object for each call.
            this.InvoiceDateUpdateAsync(InvoiceID, InvoiceDate, SaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoiceDateUpdateAsync(int InvoiceID, System.DateTime InvoiceDate, int SaleOrderID, string strDealerCode, object userState) {
            // InvoiceDateUpdateOperationCompleted is created on first use only. If the field held
            // null again, the next call would simply create a new delegate.
            if ((this.InvoiceDateUpdateOperationCompleted == null)) {
                this.InvoiceDateUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceDateUpdateOperationCompleted);
            }
            // The argument order mirrors the blocking InvoiceDateUpdate signature: InvoiceID,
            // InvoiceDate, SaleOrderID, strDealerCode.
            this.InvokeAsync("InvoiceDateUpdate", new object[] {
                        InvoiceID,
                        InvoiceDate,
                        SaleOrderID,
                        strDealerCode}, this.InvoiceDateUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of each InvoiceDateUpdate call that was started through
        /// InvokeAsync with the cached callback.
        /// </summary>
        private void OnInvoiceDateUpdateOperationCompleted(object arg) {
            if ((this.InvoiceDateUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState pass through untouched, so the typed
                // args see exactly what the base class produced.
                this.InvoiceDateUpdateCompletedEvent?.Invoke(this, new InvoiceDateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnStatusList", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnStatusList(short SupplierReturnStatusID, string strDealerCode) {
            // SupplierReturnStatusID is a short here, so only values from -32768 to 32767 can be
            // sent. The search operations below take their status id as an int.
            object[] results = this.Invoke("SupplierReturnStatusList", new object[] {
                        SupplierReturnStatusID,
                        strDealerCode});
            // The DataSet is rebuilt from the response XML. Its tables and columns come from what
            // the server sent, not from any schema fixed in this class.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnStatusListAsync(short SupplierReturnStatusID, string strDealerCode) {
            // Starts the lookup with no userState. The completed event then carries null in
            // UserState.
            this.SupplierReturnStatusListAsync(SupplierReturnStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnStatusListAsync(short SupplierReturnStatusID, string strDealerCode, object userState) {
            // SupplierReturnStatusListOperationCompleted is cached on first use and reused by
            // every later status-list call on this instance.
            if ((this.SupplierReturnStatusListOperationCompleted == null)) {
                this.SupplierReturnStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnStatusListOperationCompleted);
            }
            // The short id and the dealer code are sent in that order, matching the blocking
            // method.
            this.InvokeAsync("SupplierReturnStatusList", new object[] {
                        SupplierReturnStatusID,
                        strDealerCode}, this.SupplierReturnStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs for each finished status-list call. When Error is null, Results[0] holds the
        /// DataSet.
        /// </summary>
        private void OnSupplierReturnStatusListOperationCompleted(object arg) {
            if ((this.SupplierReturnStatusListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raised through the null-conditional form, so a handler removed between the check
                // and this line is not called.
                this.SupplierReturnStatusListCompletedEvent?.Invoke(this, new SupplierReturnStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnLookupList", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SupplierReturnLookupList(int LoggedInSiteID, string strDealerCode) {
            // This is the only call shown with a SOAP header attribute. The member named
            // cCalritroAuthenticationValue is serialized as a header on this request, so it must
            // be set before calling; the other operations here send no such header.
            object[] results = this.Invoke("SupplierReturnLookupList", new object[] {
                        LoggedInSiteID,
                        strDealerCode});
            // Under the base64Binary mapping the bytes arrive as base64 text and are decoded
            // before this cast. For example, a 3000-byte payload travels as 4000 characters.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnLookupListAsync(int LoggedInSiteID, string strDealerCode) {
            // Forwards with a null userState. The header value is still read from the instance,
            // not from these arguments.
            this.SupplierReturnLookupListAsync(LoggedInSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnLookupListAsync(int LoggedInSiteID, string strDealerCode, object userState) {
            // SupplierReturnLookupListOperationCompleted is created once and reused for every
            // async lookup on this instance.
            if ((this.SupplierReturnLookupListOperationCompleted == null)) {
                // The cached delegate routes each finished lookup to
                // OnSupplierReturnLookupListOperationCompleted.
                this.SupplierReturnLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnLookupListOperationCompleted);
            }
            // The async form of the header-bearing call reads cCalritroAuthenticationValue when
            // the request is sent, so it must be set before this line and not changed while the
            // call is pending.
            this.InvokeAsync("SupplierReturnLookupList", new object[] {
                        LoggedInSiteID,
                        strDealerCode}, this.SupplierReturnLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs for each finished lookup. When the call succeeded, Results[0] holds the decoded
        /// byte array.
        /// </summary>
        private void OnSupplierReturnLookupListOperationCompleted(object arg) {
            if ((this.SupplierReturnLookupListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState returned here is the same object passed to the lookup's async call, so
                // it can identify which of several overlapping lookups finished.
                this.SupplierReturnLookupListCompletedEvent?.Invoke(this, new SupplierReturnLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnTrackableItem", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnTrackableItem(int TrackableItem, string strDealerCode) {
            // The int TrackableItem goes first and strDealerCode second. Here, and in most
            // operations in this class, the dealer code is the last argument, but in the two
            // transaction updates it sits between the ref values.
            object[] results = this.Invoke("SupplierReturnTrackableItem", new object[] {
                        TrackableItem,
                        strDealerCode});
            // Results[0] is cast to DataSet. An empty result from the server comes back as
            // whatever the response holds, possibly a DataSet with no rows.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnTrackableItemAsync(int TrackableItem, string strDealerCode) {
            // Forwards with a null userState to the full overload below.
            this.SupplierReturnTrackableItemAsync(TrackableItem, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnTrackableItemAsync(int TrackableItem, string strDealerCode, object userState) {
            // The callback field is filled once and then shared by every async trackable-item call
            // on this proxy.
            if ((this.SupplierReturnTrackableItemOperationCompleted == null)) {
                this.SupplierReturnTrackableItemOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnTrackableItemOperationCompleted);
            }
            // The argument order matches the blocking method: TrackableItem, then strDealerCode.
            this.InvokeAsync("SupplierReturnTrackableItem", new object[] {
                        TrackableItem,
                        strDealerCode}, this.SupplierReturnTrackableItemOperationCompleted, userState);
        }
        
        /// <summary>
        /// Each completed trackable-item call arrives here through the cached SendOrPostCallback.
        /// </summary>
        private void OnSupplierReturnTrackableItemOperationCompleted(object arg) {
            if ((this.SupplierReturnTrackableItemCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw Results array, in which the DataSet sits at index
                // 0 on success.
                this.SupplierReturnTrackableItemCompletedEvent?.Invoke(this, new SupplierReturnTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnNonTrackableItem", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnNonTrackableItem(int SiteID, int ProductID, string strDealerCode) {
            // SiteID comes before ProductID. Both are plain ints, so exchanging them at a call
            // site would not be caught by the compiler.
            object[] results = this.Invoke("SupplierReturnNonTrackableItem", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode});
            // The DataSet at results[0] is the whole reply. This operation returns no ref or out
            // values.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnNonTrackableItemAsync(int SiteID, int ProductID, string strDealerCode) {
            // Forwards with a null userState, so overlapping calls through this overload cannot be
            // told apart in the completed event.
            this.SupplierReturnNonTrackableItemAsync(SiteID, ProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnNonTrackableItemAsync(int SiteID, int ProductID, string strDealerCode, object userState) {
            // Cached like the other completion callbacks. The delegate is created only when
            // SupplierReturnNonTrackableItemOperationCompleted is still null.
            if ((this.SupplierReturnNonTrackableItemOperationCompleted == null)) {
                this.SupplierReturnNonTrackableItemOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnNonTrackableItemOperationCompleted);
            }
            // The three values follow the blocking signature's order: SiteID, ProductID,
            // strDealerCode.
            this.InvokeAsync("SupplierReturnNonTrackableItem", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode}, this.SupplierReturnNonTrackableItemOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of each non-trackable item call started through the async overloads.
        /// </summary>
        private void OnSupplierReturnNonTrackableItemOperationCompleted(object arg) {
            if ((this.SupplierReturnNonTrackableItemCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // From this handler on, the event is invoked directly once the check passes,
                // rather than through the null-conditional form used above.
                this.SupplierReturnNonTrackableItemCompleted(this, new SupplierReturnNonTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteNotifications", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierCreditNoteNotifications(int SiteID, int SupplierID, System.DateTime ToDate, string Refferencce, string ProductName, string TrackableNumber, int iSupCreditStatus, int NotificationType, int EmployeeID, int ApplicationID, System.DateTime FromDate, string strDealerCode) {
            // Twelve values go out strictly by position. ToDate is third while FromDate is
            // eleventh, so the two dates are not adjacent, and both are DateTime, so an exchange
            // would compile. Element names come from the parameter names as spelled, including
            // Refferencce, so renaming a parameter changes the element the server receives.
            object[] results = this.Invoke("SupplierCreditNoteNotifications", new object[] {
                        SiteID,
                        SupplierID,
                        ToDate,
                        Refferencce,
                        ProductName,
                        TrackableNumber,
                        iSupCreditStatus,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        FromDate,
                        strDealerCode});
            // The notifications come back as a single DataSet in results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierCreditNoteNotificationsAsync(int SiteID, int SupplierID, System.DateTime ToDate, string Refferencce, string ProductName, string TrackableNumber, int iSupCreditStatus, int NotificationType, int EmployeeID, int ApplicationID, System.DateTime FromDate, string strDealerCode) {
            // Forwards all twelve values unchanged, adding a null userState.
            this.SupplierCreditNoteNotificationsAsync(SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierCreditNoteNotificationsAsync(int SiteID, int SupplierID, System.DateTime ToDate, string Refferencce, string ProductName, string TrackableNumber, int iSupCreditStatus, int NotificationType, int EmployeeID, int ApplicationID, System.DateTime FromDate, string strDealerCode, object userState) {
            // SupplierCreditNoteNotificationsOperationCompleted is assigned on the first async
            // call and reused afterwards.
            if ((this.SupplierCreditNoteNotificationsOperationCompleted == null)) {
                this.SupplierCreditNoteNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierCreditNoteNotificationsOperationCompleted);
            }
            // This array must list the same twelve values in the same order as the blocking
            // method's array, including ToDate before FromDate.
            this.InvokeAsync("SupplierCreditNoteNotifications", new object[] {
                        SiteID,
                        SupplierID,
                        ToDate,
                        Refferencce,
                        ProductName,
                        TrackableNumber,
                        iSupCreditStatus,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        FromDate,
                        strDealerCode}, this.SupplierCreditNoteNotificationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs for each completed notifications call and is the only place its result reaches the
        /// caller.
        /// </summary>
        private void OnSupplierCreditNoteNotificationsOperationCompleted(object arg) {
            if ((this.SupplierCreditNoteNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // If Error is set, handlers should not read the DataSet from the typed args'
                // results.
                this.SupplierCreditNoteNotificationsCompleted(this, new SupplierCreditNoteNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnReasonList", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnReasonList(int SupplierReturnReasonID, string strDealerCode) {
            // The reason id is an int, followed by the dealer code, giving a two-entry request
            // like the other list lookups.
            object[] results = this.Invoke("SupplierReturnReasonList", new object[] {
                        SupplierReturnReasonID,
                        strDealerCode});
            // The returned DataSet is taken from results[0] with no further checks.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnReasonListAsync(int SupplierReturnReasonID, string strDealerCode) {
            // Forwards with a null userState.
            this.SupplierReturnReasonListAsync(SupplierReturnReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnReasonListAsync(int SupplierReturnReasonID, string strDealerCode, object userState) {
            // Lazily creates and caches the completion delegate for SupplierReturnReasonList.
            if ((this.SupplierReturnReasonListOperationCompleted == null)) {
                this.SupplierReturnReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnReasonListOperationCompleted);
            }
            // The argument order matches the blocking SupplierReturnReasonList.
            this.InvokeAsync("SupplierReturnReasonList", new object[] {
                        SupplierReturnReasonID,
                        strDealerCode}, this.SupplierReturnReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of each reason-list call.
        /// </summary>
        private void OnSupplierReturnReasonListOperationCompleted(object arg) {
            if ((this.SupplierReturnReasonListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands Results, Error, Cancelled and UserState to the typed args in that order.
                this.SupplierReturnReasonListCompleted(this, new SupplierReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnSearch", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnSearch(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, System.DateTime DateFrom, System.DateTime DateTo, string SupAuthorizationCode, string strDealerCode) {
            // Thirteen values are sent by position. SupplierReturnStatusID is an int here and
            // RALevelID is a short, so RALevelID accepts only -32768 to 32767. DateFrom and DateTo
            // sit together near the end, just before SupAuthorizationCode.
            object[] results = this.Invoke("SupplierReturnSearch", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        RALevelID,
                        RANumber,
                        TrackableFormatID,
                        TrackableNumber,
                        DateFrom,
                        DateTo,
                        SupAuthorizationCode,
                        strDealerCode});
            // The search result is the DataSet in results[0]. No ref values come back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnSearchAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, System.DateTime DateFrom, System.DateTime DateTo, string SupAuthorizationCode, string strDealerCode) {
            // Forwards all thirteen search values and a null userState.
            this.SupplierReturnSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnSearchAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, System.DateTime DateFrom, System.DateTime DateTo, string SupAuthorizationCode, string strDealerCode, object userState) {
            // SupplierReturnSearchOperationCompleted is created on first use and shared by every
            // later async search.
            if ((this.SupplierReturnSearchOperationCompleted == null)) {
                this.SupplierReturnSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnSearchOperationCompleted);
            }
            // The order must match the blocking search array exactly: ids and text filters first,
            // then the two dates, then SupAuthorizationCode and strDealerCode.
            this.InvokeAsync("SupplierReturnSearch", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        RALevelID,
                        RANumber,
                        TrackableFormatID,
                        TrackableNumber,
                        DateFrom,
                        DateTo,
                        SupAuthorizationCode,
                        strDealerCode}, this.SupplierReturnSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of each async search.
        /// </summary>
        private void OnSupplierReturnSearchOperationCompleted(object arg) {
            if ((this.SupplierReturnSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SupplierReturnSearchCompleted with the untouched completion data.
                this.SupplierReturnSearchCompleted(this, new SupplierReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnAdvancedSearch", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnAdvancedSearch(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, string Product, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode) {
            // Nine values are sent. Product is a string filter, and Fromdate keeps its lower-case
            // spelling, which also becomes its element name under this wrapped literal style.
            object[] results = this.Invoke("SupplierReturnAdvancedSearch", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        Product,
                        Fromdate,
                        ToDate,
                        strDealerCode});
            // The DataSet from the response is returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnAdvancedSearchAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, string Product, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode) {
            // Forwards with a null userState.
            this.SupplierReturnAdvancedSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnAdvancedSearchAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, string Product, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode, object userState) {
            // Lazily caches the advanced-search completion delegate.
            if ((this.SupplierReturnAdvancedSearchOperationCompleted == null)) {
                this.SupplierReturnAdvancedSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnAdvancedSearchOperationCompleted);
            }
            // The positions must match the blocking advanced search: Fromdate is seventh and
            // ToDate eighth.
            this.InvokeAsync("SupplierReturnAdvancedSearch", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        Product,
                        Fromdate,
                        ToDate,
                        strDealerCode}, this.SupplierReturnAdvancedSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of each async advanced search.
        /// </summary>
        private void OnSupplierReturnAdvancedSearchOperationCompleted(object arg) {
            if ((this.SupplierReturnAdvancedSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet from a successful call sits at index 0 of the Results handed to the
                // typed args.
                this.SupplierReturnAdvancedSearchCompleted(this, new SupplierReturnAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnSelect", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnSelect(int SupplierReturnID, string strDealerCode) {
            // The request carries only the return id and the dealer code.
            object[] results = this.Invoke("SupplierReturnSelect", new object[] {
                        SupplierReturnID,
                        strDealerCode});
            // The selected return comes back as one DataSet, or whatever empty form the server
            // sends for an unknown id.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnSelectAsync(int SupplierReturnID, string strDealerCode) {
            // Forwards with a null userState.
            this.SupplierReturnSelectAsync(SupplierReturnID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnSelectAsync(int SupplierReturnID, string strDealerCode, object userState) {
            // Creates the select completion delegate once per proxy instance.
            if ((this.SupplierReturnSelectOperationCompleted == null)) {
                this.SupplierReturnSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnSelectOperationCompleted);
            }
            // The id and dealer code are sent in the same order as in the blocking select.
            this.InvokeAsync("SupplierReturnSelect", new object[] {
                        SupplierReturnID,
                        strDealerCode}, this.SupplierReturnSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles the completion of each async select.
        /// </summary>
        private void OnSupplierReturnSelectOperationCompleted(object arg) {
            if ((this.SupplierReturnSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SupplierReturnSelectCompleted with the raw completion data.
                this.SupplierReturnSelectCompleted(this, new SupplierReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdate", RequestNamespace=
            "http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized into the request with its schema and a diffgram of its rows,
            // so added, modified and deleted row states reach the server.
            object[] results = this.Invoke("SupplierReturnUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is a separate object built from the response. This method assigns
            // nothing back to dsChanges, unlike SupplierReturnUpdateWithTransaction below.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.SupplierReturnUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the update completion delegate once and reuses it.
            if ((this.SupplierReturnUpdateOperationCompleted == null)) {
                this.SupplierReturnUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnUpdateOperationCompleted);
            }
            // The DataSet is serialized when the request is written. If dsChanges is changed
            // before that happens, the change may be included in what is sent.
            this.InvokeAsync("SupplierReturnUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.SupplierReturnUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of each async update.
        /// </summary>
        private void OnSupplierReturnUpdateOperationCompleted(object arg) {
            if ((this.SupplierReturnUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The server's DataSet is at Results[0] when Error is null.
                this.SupplierReturnUpdateCompleted(this, new SupplierReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdateWithTransaction" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnUpdateWithTransaction(ref System.Data.DataSet dsChanges, string strDealerCode, ref bool bItemError) {
            // Both ref values are sent as inputs too: the current dsChanges and the current
            // bItemError go out in the request, followed by the server's versions in the reply.
            object[] results = this.Invoke("SupplierReturnUpdateWithTransaction", new object[] {
                        dsChanges,
                        strDealerCode,
                        bItemError});
            // Invoke places ref values after the return value in declaration order, so results[1]
            // is dsChanges and results[2] is bItemError. The caller's variable is replaced by the
            // deserialized DataSet, so other references to the old DataSet do not see the server's
            // changes.
            dsChanges = ((System.Data.DataSet)(results[1]));
            // For example, a caller passing false gets true back here if the server sets the flag.
            // The variable is overwritten on every successful call.
            bItemError = ((bool)(results[2]));
            // The return value is a third DataSet, distinct from the one written back into
            // dsChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateWithTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode, bool bItemError) {
            // The async form takes both ref values by value. The server's updated dsChanges and
            // bItemError arrive only inside the completed event's Results, at indexes 1 and 2.
            this.SupplierReturnUpdateWithTransactionAsync(dsChanges, strDealerCode, bItemError, null);
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateWithTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode, bool bItemError, object userState) {
            // Lazily caches the completion delegate for the transactional update.
            if ((this.SupplierReturnUpdateWithTransactionOperationCompleted == null)) {
                this.SupplierReturnUpdateWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnUpdateWithTransactionOperationCompleted);
            }
            // strDealerCode is second here, between the DataSet and the flag, matching the
            // blocking signature.
            this.InvokeAsync("SupplierReturnUpdateWithTransaction", new object[] {
                        dsChanges,
                        strDealerCode,
                        bItemError}, this.SupplierReturnUpdateWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives each completed transactional update, including the returned ref values.
        /// </summary>
        private void OnSupplierReturnUpdateWithTransactionOperationCompleted(object arg) {
            if ((this.SupplierReturnUpdateWithTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The full Results array is passed on, so handlers find the return DataSet at 0,
                // the new dsChanges at 1 and the flag at 2.
                this.SupplierReturnUpdateWithTransactionCompleted(this, new SupplierReturnUpdateWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdateWithTransaction" +
            "Byte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SupplierReturnUpdateWithTransactionByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] ref byte[] dsByteChanges, string strDealerCode, ref bool bItemError) {
            // The byte arrays travel base64-encoded in both directions: the parameter attribute
            // covers the request and the return attribute covers the response.
            object[] results = this.Invoke("SupplierReturnUpdateWithTransactionByte", new object[] {
                        dsByteChanges,
                        strDealerCode,
                        bItemError});
            // results[1] replaces the caller's array reference with the bytes the server sent back
            // for dsByteChanges.
            dsByteChanges = ((byte[])(results[1]));
            // results[2] is the server's flag, overwriting the value the caller passed in.
            bItemError = ((bool)(results[2]));
            // The decoded return bytes from results[0] are separate from those placed in
            // dsByteChanges.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateWithTransactionByteAsync(byte[] dsByteChanges, string strDealerCode, bool bItemError) {
            // Forwards with a null userState. The updated bytes and flag are available only in the
            // completed event.
            this.SupplierReturnUpdateWithTransactionByteAsync(dsByteChanges, strDealerCode, bItemError, null);
        }
        
        /// <remarks/>
        public void SupplierReturnUpdateWithTransactionByteAsync(byte[] dsByteChanges, string strDealerCode, bool bItemError, object userState) {
            // Caches the completion delegate on the first byte-based update.
            if ((this.SupplierReturnUpdateWithTransactionByteOperationCompleted == null)) {
                this.SupplierReturnUpdateWithTransactionByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnUpdateWithTransactionByteOperationCompleted);
            }
            // Sends the bytes, dealer code and flag in the blocking method's order.
            this.InvokeAsync("SupplierReturnUpdateWithTransactionByte", new object[] {
                        dsByteChanges,
                        strDealerCode,
                        bItemError}, this.SupplierReturnUpdateWithTransactionByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives each completed byte-based update.
        /// </summary>
        private void OnSupplierReturnUpdateWithTransactionByteOperationCompleted(object arg) {
            if ((this.SupplierReturnUpdateWithTransactionByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers read the return bytes at Results[0], the new dsByteChanges at 1 and
                // bItemError at 2, once Error is null.
                this.SupplierReturnUpdateWithTransactionByteCompleted(this, new SupplierReturnUpdateWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
