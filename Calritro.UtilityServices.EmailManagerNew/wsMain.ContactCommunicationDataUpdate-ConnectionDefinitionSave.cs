/*
 * Client-side proxy methods on the partial wsMain class, each of which calls one remote SOAP
 * operation. The operations cover contact communication updates, customer connection lists,
 * contract end dates, a customer byte list, and connection definitions (search, several lists and
 * a save). Each operation has a blocking method that passes the operation name and an argument
 * array to Invoke and casts the first result. It also has two Async overloads and a private
 * completion handler. The short Async overload forwards to the userState overload, which creates
 * the operation's SendOrPostCallback field on first use and hands it to InvokeAsync. When the call
 * ends, the handler wraps the InvokeCompletedEventArgs in an operation-specific args type and
 * raises that operation's event. The callback fields and events are per-instance state shared by
 * every call on the same proxy.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Document style with Literal use and Wrapped parameters means the request body is one
        /// element named after the operation, in the given request namespace, with each parameter
        /// serialized as a child element of plain XML. The first string is the SOAPAction header
        /// value sent with the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationDataUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ContactCommunicationDataUpdate(int ProspectTypeID, int CustomerID, int CommunicationTypeID, int StatusID, string PhoneNo, string strDealerCode, int ContactCommunicationID, int LastContactedByID, int ContactID) {
            // Invoke blocks the calling thread until the response arrives. A server fault surfaces
            // as a SoapException and a transport failure as a WebException, both thrown here.
            // Values are matched to the method's parameters by position, so this array must list
            // all nine arguments in exactly the declared order.
            object[] results = this.Invoke("ContactCommunicationDataUpdate", new object[] {
                        ProspectTypeID,
                        CustomerID,
                        CommunicationTypeID,
                        StatusID,
                        PhoneNo,
                        strDealerCode,
                        ContactCommunicationID,
                        LastContactedByID,
                        ContactID});
            // Invoke returns one element per result, with the return value at index 0 and any out
            // or ref values after it. The integer comes back boxed, so it is unboxed to int here.
            return ((int)(results[0]));
        }

        /// <summary>
        /// Same request as the overload below, started with a null userState, so the completed
        /// event cannot tell this call apart from other outstanding calls by state.
        /// </summary>
        public void ContactCommunicationDataUpdateAsync(int ProspectTypeID, int CustomerID, int CommunicationTypeID, int StatusID, string PhoneNo, string strDealerCode, int ContactCommunicationID, int LastContactedByID, int ContactID) {
            this.ContactCommunicationDataUpdateAsync(ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID, null);
        }
        
        /// <summary>
        /// Starts the call without blocking. userState is carried through unchanged and reappears
        /// as UserState on the completed event args, so a caller can match each completion to the
        /// call that started it.
        /// </summary>
        public void ContactCommunicationDataUpdateAsync(int ProspectTypeID, int CustomerID, int CommunicationTypeID, int StatusID, string PhoneNo, string strDealerCode, int ContactCommunicationID, int LastContactedByID, int ContactID, object userState) {
            // The callback is built only when the field is still null. All later calls on this
            // proxy reuse the same delegate, which points at the private handler below.
            if ((this.ContactCommunicationDataUpdateOperationCompleted == null)) {
                this.ContactCommunicationDataUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactCommunicationDataUpdateOperationCompleted);
            }
            // InvokeAsync returns at once. When the call finishes, successfully or not, the
            // callback is posted to the synchronization context captured at this moment. For
            // example, a call started on a Windows Forms UI thread completes on that thread, so
            // handlers there can touch controls directly.
            this.InvokeAsync("ContactCommunicationDataUpdate", new object[] {
                        ProspectTypeID,
                        CustomerID,
                        CommunicationTypeID,
                        StatusID,
                        PhoneNo,
                        strDealerCode,
                        ContactCommunicationID,
                        LastContactedByID,
                        ContactID}, this.ContactCommunicationDataUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured context after ContactCommunicationDataUpdate finishes. It turns the
        /// untyped callback argument into the typed event for this operation.
        /// </summary>
        private void OnContactCommunicationDataUpdateOperationCompleted(object arg) {
            // With no subscribers, the whole outcome is dropped, including any Error, because
            // nothing here rethrows it.
            if ((this.ContactCommunicationDataUpdateCompletedEvent != null)) {
                // The callback object is the InvokeCompletedEventArgs that InvokeAsync created for
                // this call, so the cast matches what the protocol delivers.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through as they stand. On
                // failure Error holds the exception and Results is not a usable return value, so
                // subscribers should check Error and Cancelled first.
                this.ContactCommunicationDataUpdateCompletedEvent?.Invoke(this, new ContactCommunicationDataUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Batch counterpart of the single update above. It sends a whole DataSet of changes plus a
        /// communication type and dealer code, and expects an integer back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationDataUpdates", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ContactCommunicationDataUpdates(System.Data.DataSet drChanges, int CommunicationTypeID, string strDealerCode) {
            // The DataSet is serialized into the request as XML carrying its schema and row data,
            // so its size drives the message size. The order is drChanges, CommunicationTypeID,
            // then strDealerCode, matching the parameter list.
            object[] results = this.Invoke("ContactCommunicationDataUpdates", new object[] {
                        drChanges,
                        CommunicationTypeID,
                        strDealerCode});
            // Index 0 is the operation's integer return value, unboxed from the object array.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, so overlapping batch updates cannot be told apart by
        /// state in the completed event.
        /// </summary>
        public void ContactCommunicationDataUpdatesAsync(System.Data.DataSet drChanges, int CommunicationTypeID, string strDealerCode) {
            this.ContactCommunicationDataUpdatesAsync(drChanges, CommunicationTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Batch update without blocking. Completion arrives through
        /// ContactCommunicationDataUpdatesCompletedEvent, not the single-update event, because each
        /// operation owns its own callback field and event.
        /// </summary>
        public void ContactCommunicationDataUpdatesAsync(System.Data.DataSet drChanges, int CommunicationTypeID, string strDealerCode, object userState) {
            // Created on first use only, so every batch-update call on this instance shares one
            // delegate.
            if ((this.ContactCommunicationDataUpdatesOperationCompleted == null)) {
                this.ContactCommunicationDataUpdatesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContactCommunicationDataUpdatesOperationCompleted);
            }
            // The operation name selects the method metadata used to serialize the array, so it
            // must name this operation and the array must follow its parameter order.
            this.InvokeAsync("ContactCommunicationDataUpdates", new object[] {
                        drChanges,
                        CommunicationTypeID,
                        strDealerCode}, this.ContactCommunicationDataUpdatesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the batch update, invoked through the posted SendOrPostCallback.
        /// </summary>
        private void OnContactCommunicationDataUpdatesOperationCompleted(object arg) {
            // Skips all work, including building the typed args, when nobody is listening.
            if ((this.ContactCommunicationDataUpdatesCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The wrapper exposes the completed call's Results array, Error, Cancelled flag
                // and UserState to subscribers.
                this.ContactCommunicationDataUpdatesCompletedEvent?.Invoke(this, new ContactCommunicationDataUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Query operation that returns a DataSet filtered by the given customer, organization,
        /// post code, manager, status and dealer values.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerConnectionList(bool bWithDeatails, string CustomerReference, string Customer, string OrganizationName, string PostCode, int AccountManagerID, int ConnectionStatusID, string strDealerCode) {
            // Eight values in declared order, from bWithDeatails to strDealerCode. Reordering them
            // would send each value under the wrong element name.
            object[] results = this.Invoke("CustomerConnectionList", new object[] {
                        bWithDeatails,
                        CustomerReference,
                        Customer,
                        OrganizationName,
                        PostCode,
                        AccountManagerID,
                        ConnectionStatusID,
                        strDealerCode});
            // The cast of results[0] yields null if the response carried no DataSet, because a
            // reference cast of null does not throw. Callers should handle a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Shorthand that starts the connection list query with a null userState.
        /// </summary>
        public void CustomerConnectionListAsync(bool bWithDeatails, string CustomerReference, string Customer, string OrganizationName, string PostCode, int AccountManagerID, int ConnectionStatusID, string strDealerCode) {
            this.CustomerConnectionListAsync(bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous connection list query. Its result is delivered by
        /// CustomerConnectionListCompletedEvent on the context captured at this call.
        /// </summary>
        public void CustomerConnectionListAsync(bool bWithDeatails, string CustomerReference, string Customer, string OrganizationName, string PostCode, int AccountManagerID, int ConnectionStatusID, string strDealerCode, object userState) {
            // One delegate per proxy instance for this operation, built the first time an
            // asynchronous list is requested.
            if ((this.CustomerConnectionListOperationCompleted == null)) {
                this.CustomerConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerConnectionListOperationCompleted);
            }
            // Same argument order as the blocking call, followed by the shared callback and the
            // caller's state.
            this.InvokeAsync("CustomerConnectionList", new object[] {
                        bWithDeatails,
                        CustomerReference,
                        Customer,
                        OrganizationName,
                        PostCode,
                        AccountManagerID,
                        ConnectionStatusID,
                        strDealerCode}, this.CustomerConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the finished list call into CustomerConnectionListCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnCustomerConnectionListOperationCompleted(object arg) {
            // No subscribers means the returned DataSet and any error are discarded.
            if ((this.CustomerConnectionListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The returned DataSet sits in the Results array carried by the new args object,
                // while failure details travel in Error.
                this.CustomerConnectionListCompletedEvent?.Invoke(this, new CustomerConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four-parameter form of the contract end date lookup. Its operation name is the method
        /// name itself, unlike the five-parameter overload further down.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomerLatestContractEndDate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetCustomerLatestContractEndDate(int intCustomerID, string PhoneNumber, int intNetworkID, string dealerCode) {
            // Sends intCustomerID, PhoneNumber, intNetworkID and dealerCode in that order. Here
            // the network id comes before the dealer code, while the overload below sends
            // dealerCode third.
            object[] results = this.Invoke("GetCustomerLatestContractEndDate", new object[] {
                        intCustomerID,
                        PhoneNumber,
                        intNetworkID,
                        dealerCode});
            // Returns the DataSet in results[0], or null when the response held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the four-parameter lookup with no userState.
        /// </summary>
        public void GetCustomerLatestContractEndDateAsync(int intCustomerID, string PhoneNumber, int intNetworkID, string dealerCode) {
            this.GetCustomerLatestContractEndDateAsync(intCustomerID, PhoneNumber, intNetworkID, dealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous four-parameter lookup. Its completion uses the
        /// GetCustomerLatestContractEndDate callback and event, separate from the ones the overload
        /// with a connection id uses.
        /// </summary>
        public void GetCustomerLatestContractEndDateAsync(int intCustomerID, string PhoneNumber, int intNetworkID, string dealerCode, object userState) {
            // Built once per instance and shared by all asynchronous four-parameter lookups.
            if ((this.GetCustomerLatestContractEndDateOperationCompleted == null)) {
                this.GetCustomerLatestContractEndDateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetCustomerLatestContractEndDateOperationCompleted);
            }
            // The operation name here selects the four-parameter metadata, so this array must have
            // exactly four elements in that order.
            this.InvokeAsync("GetCustomerLatestContractEndDate", new object[] {
                        intCustomerID,
                        PhoneNumber,
                        intNetworkID,
                        dealerCode}, this.GetCustomerLatestContractEndDateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the four-parameter lookup only. Completions of the five-parameter lookup go
        /// to their own handler.
        /// </summary>
        private void OnGetCustomerLatestContractEndDateOperationCompleted(object arg) {
            // Without subscribers the result is dropped.
            if ((this.GetCustomerLatestContractEndDateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the lookup's Results, Error, Cancelled and UserState to
                // subscribers.
                this.GetCustomerLatestContractEndDateCompletedEvent?.Invoke(this, new GetCustomerLatestContractEndDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Two methods share the C# name GetCustomerLatestContractEndDate, so MessageName gives
        /// this one the distinct operation name GetCustomerLatestContractEndDate1.
        /// RequestElementName and ResponseElementName then put
        /// GetCustomerLatestContractEndDateWithConnection and its Response element on the wire. The
        /// return attribute names the result element
        /// GetCustomerLatestContractEndDateWithConnectionResult.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="GetCustomerLatestContractEndDate1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomerLatestContractEndDateWithCo" +
            "nnection", RequestElementName="GetCustomerLatestContractEndDateWithConnection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="GetCustomerLatestContractEndDateWithConnectionResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("GetCustomerLatestContractEndDateWithConnectionResult")]
        public System.Data.DataSet GetCustomerLatestContractEndDate(int intCustomerID, string PhoneNumber, string dealerCode, int ConnectionID, int NetworkID) {
            // Invoke looks up the method metadata by operation name, so this call must pass the
            // MessageName GetCustomerLatestContractEndDate1 and not the C# name. Passing the plain
            // name would select the four-parameter operation, whose metadata expects four values,
            // while this array holds five: intCustomerID, PhoneNumber, dealerCode, ConnectionID,
            // NetworkID.
            object[] results = this.Invoke("GetCustomerLatestContractEndDate1", new object[] {
                        intCustomerID,
                        PhoneNumber,
                        dealerCode,
                        ConnectionID,
                        NetworkID});
            // The DataSet read from the renamed result element arrives at index 0 like any other
            // return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the five-parameter lookup with a null userState. The Async names carry the 1
        /// suffix so that they line up with the operation name and with this overload's own
        /// callback and event.
        /// </summary>
        public void GetCustomerLatestContractEndDate1Async(int intCustomerID, string PhoneNumber, string dealerCode, int ConnectionID, int NetworkID) {
            this.GetCustomerLatestContractEndDate1Async(intCustomerID, PhoneNumber, dealerCode, ConnectionID, NetworkID, null);
        }
        
        /// <summary>
        /// Asynchronous lookup with a connection id. Its completion is raised on
        /// GetCustomerLatestContractEndDate1CompletedEvent.
        /// </summary>
        public void GetCustomerLatestContractEndDate1Async(int intCustomerID, string PhoneNumber, string dealerCode, int ConnectionID, int NetworkID, object userState) {
            // Kept in a field separate from the four-parameter callback, so both overloads can be
            // outstanding at once, each routed to its own handler.
            if ((this.GetCustomerLatestContractEndDate1OperationCompleted == null)) {
                this.GetCustomerLatestContractEndDate1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetCustomerLatestContractEndDate1OperationCompleted);
            }
            // Uses the same MessageName-based operation name and five-element order as the
            // blocking overload.
            this.InvokeAsync("GetCustomerLatestContractEndDate1", new object[] {
                        intCustomerID,
                        PhoneNumber,
                        dealerCode,
                        ConnectionID,
                        NetworkID}, this.GetCustomerLatestContractEndDate1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for completions of the GetCustomerLatestContractEndDate1 operation.
        /// </summary>
        private void OnGetCustomerLatestContractEndDate1OperationCompleted(object arg) {
            // The event is checked before any work is done. With no subscribers the outcome is not
            // surfaced.
            if ((this.GetCustomerLatestContractEndDate1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The results, error, cancellation flag and state are wrapped in
                // GetCustomerLatestContractEndDate1CompletedEventArgs.
                this.GetCustomerLatestContractEndDate1CompletedEvent?.Invoke(this, new GetCustomerLatestContractEndDate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns raw bytes instead of a DataSet. The return attribute declares the result element
        /// as base64Binary, so the text in the response is decoded back into a byte array on
        /// arrival.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerInitialByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerInitialByteList(int iCustomerID, int iEmployeeID, string strDealerCode) {
            // Sends iCustomerID, iEmployeeID and strDealerCode in that order.
            object[] results = this.Invoke("CustomerInitialByteList", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode});
            // Index 0 holds the decoded byte array. The cast gives null if the response held no
            // data, so callers should check before reading its length.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the byte list request with a null userState.
        /// </summary>
        public void CustomerInitialByteListAsync(int iCustomerID, int iEmployeeID, string strDealerCode) {
            this.CustomerInitialByteListAsync(iCustomerID, iEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous byte list request, completed through CustomerInitialByteListCompletedEvent.
        /// </summary>
        public void CustomerInitialByteListAsync(int iCustomerID, int iEmployeeID, string strDealerCode, object userState) {
            // One callback per instance, created on the first asynchronous byte list request.
            if ((this.CustomerInitialByteListOperationCompleted == null)) {
                this.CustomerInitialByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerInitialByteListOperationCompleted);
            }
            // Argument order matches the blocking call, followed by the shared callback and
            // userState.
            this.InvokeAsync("CustomerInitialByteList", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode}, this.CustomerInitialByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler that exposes the finished byte list call as
        /// CustomerInitialByteListCompletedEventArgs.
        /// </summary>
        private void OnCustomerInitialByteListOperationCompleted(object arg) {
            // Without subscribers the decoded bytes and any error are discarded.
            if ((this.CustomerInitialByteListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The byte array travels inside the Results array of the new args object.
                this.CustomerInitialByteListCompletedEvent?.Invoke(this, new CustomerInitialByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Search over connection definitions by name, account code and several integer filters,
        /// plus the dealer code. It returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionSearch(string sName, string sAccountCode, int ibActive, int iNetworkID, int iCountryID, int ibPrepay, int iConnectionTypeID, string strDealerCode) {
            // Eight arguments in declared order. The ib-prefixed values are plain ints, not bools,
            // and are serialized as integer elements.
            object[] results = this.Invoke("ConnectionDefinitionSearch", new object[] {
                        sName,
                        sAccountCode,
                        ibActive,
                        iNetworkID,
                        iCountryID,
                        ibPrepay,
                        iConnectionTypeID,
                        strDealerCode});
            // Returns the search DataSet from index 0, or null if none was sent back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the overload below with a null userState.
        /// </summary>
        public void ConnectionDefinitionSearchAsync(string sName, string sAccountCode, int ibActive, int iNetworkID, int iCountryID, int ibPrepay, int iConnectionTypeID, string strDealerCode) {
            this.ConnectionDefinitionSearchAsync(sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous search whose outcome is raised on ConnectionDefinitionSearchCompletedEvent.
        /// </summary>
        public void ConnectionDefinitionSearchAsync(string sName, string sAccountCode, int ibActive, int iNetworkID, int iCountryID, int ibPrepay, int iConnectionTypeID, string strDealerCode, object userState) {
            // Callback created once and reused for every asynchronous search on this instance.
            if ((this.ConnectionDefinitionSearchOperationCompleted == null)) {
                this.ConnectionDefinitionSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionSearchOperationCompleted);
            }
            // Same eight values in the same order as the blocking search.
            this.InvokeAsync("ConnectionDefinitionSearch", new object[] {
                        sName,
                        sAccountCode,
                        ibActive,
                        iNetworkID,
                        iCountryID,
                        ibPrepay,
                        iConnectionTypeID,
                        strDealerCode}, this.ConnectionDefinitionSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished asynchronous searches.
        /// </summary>
        private void OnConnectionDefinitionSearchOperationCompleted(object arg) {
            // Does nothing when there are no subscribers.
            if ((this.ConnectionDefinitionSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the search outcome as
                // ConnectionDefinitionSearchCompletedEventArgs.
                this.ConnectionDefinitionSearchCompletedEvent?.Invoke(this, new ConnectionDefinitionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action text is split across two string literals that the compiler joins into one
        /// constant, so the wire action is the full operation path ending in
        /// ListConnectionDefinitionForServiceProvider.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForServiceProvi" +
            "der", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListConnectionDefinitionForServiceProvider(int SupplierID, string strDealerCode) {
            // Two values, SupplierID then strDealerCode.
            object[] results = this.Invoke("ListConnectionDefinitionForServiceProvider", new object[] {
                        SupplierID,
                        strDealerCode});
            // The DataSet from the response, or null if it held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the service provider list with a null userState.
        /// </summary>
        public void ListConnectionDefinitionForServiceProviderAsync(int SupplierID, string strDealerCode) {
            this.ListConnectionDefinitionForServiceProviderAsync(SupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous service provider list, reported through
        /// ListConnectionDefinitionForServiceProviderCompletedEvent.
        /// </summary>
        public void ListConnectionDefinitionForServiceProviderAsync(int SupplierID, string strDealerCode, object userState) {
            // Built on first use and shared by later calls on this instance.
            if ((this.ListConnectionDefinitionForServiceProviderOperationCompleted == null)) {
                this.ListConnectionDefinitionForServiceProviderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListConnectionDefinitionForServiceProviderOperationCompleted);
            }
            // The name and the two-element array must match this operation's metadata and
            // parameter order.
            this.InvokeAsync("ListConnectionDefinitionForServiceProvider", new object[] {
                        SupplierID,
                        strDealerCode}, this.ListConnectionDefinitionForServiceProviderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the finished service provider list call for subscribers.
        /// </summary>
        private void OnListConnectionDefinitionForServiceProviderOperationCompleted(object arg) {
            // No subscribers means no event and no visible result.
            if ((this.ListConnectionDefinitionForServiceProviderCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes through Results, Error, Cancelled and UserState unchanged.
                this.ListConnectionDefinitionForServiceProviderCompletedEvent?.Invoke(this, new ListConnectionDefinitionForServiceProviderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// As with the service provider action, the two literals are concatenated into one
        /// SOAPAction value naming ListConnectionDefinitionForSychronisingID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForSychronisin" +
            "gID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListConnectionDefinitionForSychronisingID(int iSychronisingID, string strDealerCode) {
            // Sends iSychronisingID then strDealerCode.
            object[] results = this.Invoke("ListConnectionDefinitionForSychronisingID", new object[] {
                        iSychronisingID,
                        strDealerCode});
            // Returns results[0] as a DataSet, or null if the response held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ListConnectionDefinitionForSychronisingIDAsync(int iSychronisingID, string strDealerCode) {
            this.ListConnectionDefinitionForSychronisingIDAsync(iSychronisingID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous lookup by iSychronisingID, completed through
        /// ListConnectionDefinitionForSychronisingIDCompletedEvent.
        /// </summary>
        public void ListConnectionDefinitionForSychronisingIDAsync(int iSychronisingID, string strDealerCode, object userState) {
            // Lazily created, then reused for this operation on this instance.
            if ((this.ListConnectionDefinitionForSychronisingIDOperationCompleted == null)) {
                this.ListConnectionDefinitionForSychronisingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListConnectionDefinitionForSychronisingIDOperationCompleted);
            }
            // Operation name and argument order mirror the blocking call.
            this.InvokeAsync("ListConnectionDefinitionForSychronisingID", new object[] {
                        iSychronisingID,
                        strDealerCode}, this.ListConnectionDefinitionForSychronisingIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the iSychronisingID lookup.
        /// </summary>
        private void OnListConnectionDefinitionForSychronisingIDOperationCompleted(object arg) {
            // Skipped entirely without subscribers.
            if ((this.ListConnectionDefinitionForSychronisingIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the lookup outcome as
                // ListConnectionDefinitionForSychronisingIDCompletedEventArgs.
                this.ListConnectionDefinitionForSychronisingIDCompletedEvent?.Invoke(this, new ListConnectionDefinitionForSychronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lookup of connection definitions by iCalritroGlobalID and dealer code, returning a
        /// DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForGlobalID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListConnectionDefinitionForGlobalID(int iCalritroGlobalID, string strDealerCode) {
            // Sends iCalritroGlobalID then strDealerCode.
            object[] results = this.Invoke("ListConnectionDefinitionForGlobalID", new object[] {
                        iCalritroGlobalID,
                        strDealerCode});
            // DataSet at index 0, or null if none was returned.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ListConnectionDefinitionForGlobalIDAsync(int iCalritroGlobalID, string strDealerCode) {
            this.ListConnectionDefinitionForGlobalIDAsync(iCalritroGlobalID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous lookup by iCalritroGlobalID. Completion is raised on the
        /// ListConnectionDefinitionForGlobalIDCompleted event.
        /// </summary>
        public void ListConnectionDefinitionForGlobalIDAsync(int iCalritroGlobalID, string strDealerCode, object userState) {
            // Created on first use and reused afterward.
            if ((this.ListConnectionDefinitionForGlobalIDOperationCompleted == null)) {
                this.ListConnectionDefinitionForGlobalIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListConnectionDefinitionForGlobalIDOperationCompleted);
            }
            // Two-element array in parameter order, then the callback and state.
            this.InvokeAsync("ListConnectionDefinitionForGlobalID", new object[] {
                        iCalritroGlobalID,
                        strDealerCode}, this.ListConnectionDefinitionForGlobalIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// From this operation onward the events are named with a plain Completed suffix and are
        /// raised by calling the delegate directly after the null check, instead of through the
        /// null-conditional Invoke used above.
        /// </summary>
        private void OnListConnectionDefinitionForGlobalIDOperationCompleted(object arg) {
            // Nothing is raised when no handler is attached.
            if ((this.ListConnectionDefinitionForGlobalIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers get the global id lookup outcome as
                // ListConnectionDefinitionForGlobalIDCompletedEventArgs.
                this.ListConnectionDefinitionForGlobalIDCompleted(this, new ListConnectionDefinitionForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name ConnectioDefinitionList is used exactly as spelled here, in the
        /// action, the Invoke name and the callback names. A change in one place must be made in
        /// all of them.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectioDefinitionList(int iConnectionDefinition, string strDealerCode) {
            // Sends iConnectionDefinition then strDealerCode.
            object[] results = this.Invoke("ConnectioDefinitionList", new object[] {
                        iConnectionDefinition,
                        strDealerCode});
            // Returns the DataSet at index 0, or null if none came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ConnectioDefinitionListAsync(int iConnectionDefinition, string strDealerCode) {
            this.ConnectioDefinitionListAsync(iConnectionDefinition, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form, reported on ConnectioDefinitionListCompleted.
        /// </summary>
        public void ConnectioDefinitionListAsync(int iConnectionDefinition, string strDealerCode, object userState) {
            // One delegate per instance for this operation.
            if ((this.ConnectioDefinitionListOperationCompleted == null)) {
                this.ConnectioDefinitionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectioDefinitionListOperationCompleted);
            }
            // Name and order mirror the blocking call.
            this.InvokeAsync("ConnectioDefinitionList", new object[] {
                        iConnectionDefinition,
                        strDealerCode}, this.ConnectioDefinitionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished ConnectioDefinitionList calls.
        /// </summary>
        private void OnConnectioDefinitionListOperationCompleted(object arg) {
            // Returns early, in effect, when no handler is attached.
            if ((this.ConnectioDefinitionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler is called directly with the typed args built from the finished call.
                this.ConnectioDefinitionListCompleted(this, new ConnectioDefinitionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lists attributes for one connection definition. It shares the ConnectioDefinition
        /// spelling and the two-parameter shape of the list above but is a separate operation with
        /// its own action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionAttributeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectioDefinitionAttributeList(int iConnectionDefinition, string strDealerCode) {
            // iConnectionDefinition then strDealerCode.
            object[] results = this.Invoke("ConnectioDefinitionAttributeList", new object[] {
                        iConnectionDefinition,
                        strDealerCode});
            // DataSet from index 0, possibly null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ConnectioDefinitionAttributeListAsync(int iConnectionDefinition, string strDealerCode) {
            this.ConnectioDefinitionAttributeListAsync(iConnectionDefinition, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous attribute list, reported on ConnectioDefinitionAttributeListCompleted.
        /// </summary>
        public void ConnectioDefinitionAttributeListAsync(int iConnectionDefinition, string strDealerCode, object userState) {
            // Created once, then shared.
            if ((this.ConnectioDefinitionAttributeListOperationCompleted == null)) {
                this.ConnectioDefinitionAttributeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectioDefinitionAttributeListOperationCompleted);
            }
            // Operation name and two-element order match the blocking call.
            this.InvokeAsync("ConnectioDefinitionAttributeList", new object[] {
                        iConnectionDefinition,
                        strDealerCode}, this.ConnectioDefinitionAttributeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the attribute list.
        /// </summary>
        private void OnConnectioDefinitionAttributeListOperationCompleted(object arg) {
            // No handler, no event.
            if ((this.ConnectioDefinitionAttributeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the outcome as ConnectioDefinitionAttributeListCompletedEventArgs.
                this.ConnectioDefinitionAttributeListCompleted(this, new ConnectioDefinitionAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Commission list for one connection definition, following the same two-parameter,
        /// DataSet-returning pattern.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionCommisionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectioDefinitionCommisionList(int iConnectionDefinition, string strDealerCode) {
            // iConnectionDefinition then strDealerCode.
            object[] results = this.Invoke("ConnectioDefinitionCommisionList", new object[] {
                        iConnectionDefinition,
                        strDealerCode});
            // DataSet at index 0, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ConnectioDefinitionCommisionListAsync(int iConnectionDefinition, string strDealerCode) {
            this.ConnectioDefinitionCommisionListAsync(iConnectionDefinition, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous commission list, reported on ConnectioDefinitionCommisionListCompleted.
        /// </summary>
        public void ConnectioDefinitionCommisionListAsync(int iConnectionDefinition, string strDealerCode, object userState) {
            // Lazily created per instance.
            if ((this.ConnectioDefinitionCommisionListOperationCompleted == null)) {
                this.ConnectioDefinitionCommisionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectioDefinitionCommisionListOperationCompleted);
            }
            // Same name and order as the blocking call.
            this.InvokeAsync("ConnectioDefinitionCommisionList", new object[] {
                        iConnectionDefinition,
                        strDealerCode}, this.ConnectioDefinitionCommisionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished commission list calls.
        /// </summary>
        private void OnConnectioDefinitionCommisionListOperationCompleted(object arg) {
            // Skipped without handlers.
            if ((this.ConnectioDefinitionCommisionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed args carry Results, Error, Cancelled and UserState.
                this.ConnectioDefinitionCommisionListCompleted(this, new ConnectioDefinitionCommisionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The second literal of the action is empty, so the joined action ends with
        /// ConnectioDefinitionListWithLookUpData.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionListWithLookUpData" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectioDefinitionListWithLookUpData(int iConnectionDefinition, string strDealerCode) {
            // iConnectionDefinition then strDealerCode.
            object[] results = this.Invoke("ConnectioDefinitionListWithLookUpData", new object[] {
                        iConnectionDefinition,
                        strDealerCode});
            // Returns the DataSet at index 0, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState shorthand.
        /// </summary>
        public void ConnectioDefinitionListWithLookUpDataAsync(int iConnectionDefinition, string strDealerCode) {
            this.ConnectioDefinitionListWithLookUpDataAsync(iConnectionDefinition, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous lookup-data list, reported on
        /// ConnectioDefinitionListWithLookUpDataCompleted.
        /// </summary>
        public void ConnectioDefinitionListWithLookUpDataAsync(int iConnectionDefinition, string strDealerCode, object userState) {
            // Created on first asynchronous call and reused.
            if ((this.ConnectioDefinitionListWithLookUpDataOperationCompleted == null)) {
                this.ConnectioDefinitionListWithLookUpDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectioDefinitionListWithLookUpDataOperationCompleted);
            }
            // Name and order as in the blocking call.
            this.InvokeAsync("ConnectioDefinitionListWithLookUpData", new object[] {
                        iConnectionDefinition,
                        strDealerCode}, this.ConnectioDefinitionListWithLookUpDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the lookup-data list.
        /// </summary>
        private void OnConnectioDefinitionListWithLookUpDataOperationCompleted(object arg) {
            // Nothing is raised without a handler.
            if ((this.ConnectioDefinitionListWithLookUpDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the outcome as ConnectioDefinitionListWithLookUpDataCompletedEventArgs.
                this.ConnectioDefinitionListWithLookUpDataCompleted(this, new ConnectioDefinitionListWithLookUpDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends a DataSet of connection definition changes and receives a DataSet in return,
        /// unlike the batch contact update, which returns an int.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized with its schema and rows ahead of strDealerCode. The
            // returned DataSet is a separate object built from the response, so changes made by
            // the server appear only in the returned DataSet, not in dsChanges.
            object[] results = this.Invoke("ConnectionDefinitionSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Index 0 holds the DataSet sent back by the save, or null if the response held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the save with a null userState.
        /// </summary>
        public void ConnectionDefinitionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ConnectionDefinitionSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous save. The server's DataSet arrives through
        /// ConnectionDefinitionSaveCompleted once the call finishes.
        /// </summary>
        public void ConnectionDefinitionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Created once per instance and shared by every asynchronous save.
            if ((this.ConnectionDefinitionSaveOperationCompleted == null)) {
                this.ConnectionDefinitionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionSaveOperationCompleted);
            }
            // Name and order match the blocking save: dsChanges, then strDealerCode.
            this.InvokeAsync("ConnectionDefinitionSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ConnectionDefinitionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler that surfaces the finished save to subscribers.
        /// </summary>
        private void OnConnectionDefinitionSaveOperationCompleted(object arg) {
            // If no handler is attached, the saved DataSet and any error are not surfaced.
            if ((this.ConnectionDefinitionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the save's Results, Error, Cancelled and UserState in
                // ConnectionDefinitionSaveCompletedEventArgs and calls the handler directly.
                this.ConnectionDefinitionSaveCompleted(this, new ConnectionDefinitionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
