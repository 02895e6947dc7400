/*
 * Calls a remote SOAP service for leads, customers and dealers, offering each operation as a
 * blocking call and as an event-based asynchronous pair. A blocking method packs its arguments
 * into an object array in declared order, passes it with the operation name to the base class
 * Invoke, and casts the first returned element to a DataSet, a byte array or a bool. The
 * asynchronous pair hands the same array to InvokeAsync together with a per-operation callback
 * kept in a field. When the reply arrives, that callback copies the InvokeCompletedEventArgs into
 * an operation-specific args object and raises the matching completed event. Five operations also
 * send an authentication SOAP header read from a member of this class.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Literal use with the Wrapped style makes the request a single element named after the
        /// operation, in the request namespace, whose children are the parameters in order. The
        /// reply is unwrapped the same way from the response namespace. The first argument is the
        /// action value the server dispatches on, so it has to match the server's operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadDataList(int iLeadID, string strDealerCode) {
            // Invoke finds this method's serialization metadata by the name string, so the string
            // has to stay equal to the C# method name. Arguments are serialized by position
            // against the parameter list, so the array order must match the signature. The call
            // blocks until the response arrives, and a server fault surfaces here as an exception.
            object[] results = this.Invoke("LeadDataList", new object[] {
                        iLeadID,
                        strDealerCode});
            // Index 0 holds the deserialized return value. A null element casts to a null DataSet,
            // and an element of another type throws InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState. With null, the completed event cannot tell apart replies from
        /// several overlapping LeadDataList calls by their state.
        /// </summary>
        public void LeadDataListAsync(int iLeadID, string strDealerCode) {
            this.LeadDataListAsync(iLeadID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call and returns at once without waiting for the reply. userState is passed
        /// through unchanged to the completed event's UserState, so a caller can match each reply
        /// to its request.
        /// </summary>
        public void LeadDataListAsync(int iLeadID, string strDealerCode, object userState) {
            // The callback delegate is built only on the first asynchronous call. Every later call
            // of this operation reuses the same stored instance.
            if ((this.LeadDataListOperationCompleted == null)) {
                this.LeadDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadDataListOperationCompleted);
            }
            // InvokeAsync captures the caller's synchronization context when it starts. The
            // callback, and so the completed event, therefore runs on that context, such as a
            // forms UI thread, or on a pool thread when there is none.
            this.InvokeAsync("LeadDataList", new object[] {
                        iLeadID,
                        strDealerCode}, this.LeadDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per asynchronous call, whether it succeeded, failed or was cancelled. arg is
        /// the InvokeCompletedEventArgs that the base class posts.
        /// </summary>
        private void OnLeadDataListOperationCompleted(object arg) {
            // When no handler is attached, the reply, including any error, is dropped. Nothing is
            // stored and nothing is thrown to the caller.
            if ((this.LeadDataListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call reads the event field again, so a handler removed
                // after the check just means no call is made. Results, Error, Cancelled and
                // UserState are handed on as received, and on failure Error carries the exception.
                this.LeadDataListCompletedEvent?.Invoke(this, new LeadDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Has the same wire shape as LeadDataList but is keyed by iLeadContactID. No
        /// authentication header is attached to this operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadContactCommunicationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadContactCommunicationList(int iLeadContactID, string strDealerCode) {
            // The contact id goes first and the dealer code second, matching the parameter order
            // the serializer expects.
            object[] results = this.Invoke("LeadContactCommunicationList", new object[] {
                        iLeadContactID,
                        strDealerCode});
            // Yields null when the reply element is null, so callers that read Tables directly
            // need to check for that.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards a null state to the full overload.
        /// </summary>
        public void LeadContactCommunicationListAsync(int iLeadContactID, string strDealerCode) {
            this.LeadContactCommunicationListAsync(iLeadContactID, strDealerCode, null);
        }
        
        /// <summary>
        /// Each operation keeps its own completion delegate field, so callbacks for different
        /// operations never cross even when they run at the same time.
        /// </summary>
        public void LeadContactCommunicationListAsync(int iLeadContactID, string strDealerCode, object userState) {
            if ((this.LeadContactCommunicationListOperationCompleted == null)) {
                this.LeadContactCommunicationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadContactCommunicationListOperationCompleted);
            }
            // Sends the same two values as the blocking call. Only the way the reply is delivered
            // differs.
            this.InvokeAsync("LeadContactCommunicationList", new object[] {
                        iLeadContactID,
                        strDealerCode}, this.LeadContactCommunicationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome in LeadContactCommunicationListCompletedEventArgs so the handler
        /// receives a typed args object rather than the raw base-class one.
        /// </summary>
        private void OnLeadContactCommunicationListOperationCompleted(object arg) {
            if ((this.LeadContactCommunicationListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // If the call failed, Error is non-null and the handler receives it here instead
                // of it being thrown.
                this.LeadContactCommunicationListCompletedEvent?.Invoke(this, new LeadContactCommunicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Seven parameters become seven child elements in the order below. Reordering the array
        /// without the signature, or the signature without the array, puts values under the wrong
        /// element names, or makes serialization fail when the types differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadOpportunitySelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadOpportunitySelect(int LeadID, string PhoneNo, string Note, int NetworkID, int status, int BandID, string strDealerCode) {
            // The int values are boxed into the array and travel as integers. PhoneNo and Note
            // travel as text exactly as given.
            object[] results = this.Invoke("LeadOpportunitySelect", new object[] {
                        LeadID,
                        PhoneNo,
                        Note,
                        NetworkID,
                        status,
                        BandID,
                        strDealerCode});
            // The reply is read as a DataSet, so the server's data comes back as tables rather
            // than as a typed object.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Keeps the seven-argument order of the full overload and adds a null state at the end.
        /// </summary>
        public void LeadOpportunitySelectAsync(int LeadID, string PhoneNo, string Note, int NetworkID, int status, int BandID, string strDealerCode) {
            this.LeadOpportunitySelectAsync(LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode, null);
        }
        
        /// <summary>
        /// This overload repeats the lazy delegate setup used by every asynchronous method here.
        /// Dropping the null check would allocate a new delegate on every call but still work.
        /// </summary>
        public void LeadOpportunitySelectAsync(int LeadID, string PhoneNo, string Note, int NetworkID, int status, int BandID, string strDealerCode, object userState) {
            if ((this.LeadOpportunitySelectOperationCompleted == null)) {
                this.LeadOpportunitySelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadOpportunitySelectOperationCompleted);
            }
            // The argument array here must match the one in the blocking LeadOpportunitySelect
            // element for element, or the two paths would send different requests.
            this.InvokeAsync("LeadOpportunitySelect", new object[] {
                        LeadID,
                        PhoneNo,
                        Note,
                        NetworkID,
                        status,
                        BandID,
                        strDealerCode}, this.LeadOpportunitySelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured at the start of the call, not necessarily the thread that
        /// receives the network reply.
        /// </summary>
        private void OnLeadOpportunitySelectOperationCompleted(object arg) {
            if ((this.LeadOpportunitySelectCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled and UserState come straight from the base class, which lets a handler
                // skip stale or cancelled replies by inspecting them.
                this.LeadOpportunitySelectCompletedEvent?.Invoke(this, new LeadOpportunitySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Twenty-one search inputs, all strings or integers, go out in this exact order. Flag-like
        /// inputs such as ibSuspected, ibDeleted, bVerified and bShowAll are sent as integers
        /// rather than booleans, so the server receives whatever int is passed.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchLeadForDisplaying", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchLeadForDisplaying(string strName, string strPostCode, string strStreet, string strCity, string strState, string strMobile, string strPhoneNo, string strLeadRef, string strHandSet, string strTariff, int ibSuspected, int ibDeleted, string strTown, string strNetworkReference, string strCustomerReference, int LeadSourceID, string strCompanyName, string strDealerCode, int CustomerTypeID, int bVerified, int bShowAll) {
            // The array mirrors the parameter list one for one. With so many adjacent strings, a
            // swapped pair still serializes without error and reaches the server under the wrong
            // element names, so any edit has to keep the signature and this list aligned.
            object[] results = this.Invoke("SearchLeadForDisplaying", new object[] {
                        strName,
                        strPostCode,
                        strStreet,
                        strCity,
                        strState,
                        strMobile,
                        strPhoneNo,
                        strLeadRef,
                        strHandSet,
                        strTariff,
                        ibSuspected,
                        ibDeleted,
                        strTown,
                        strNetworkReference,
                        strCustomerReference,
                        LeadSourceID,
                        strCompanyName,
                        strDealerCode,
                        CustomerTypeID,
                        bVerified,
                        bShowAll});
            // The search result arrives as a DataSet, with its tables rebuilt from the schema and
            // rows carried in the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all twenty-one search values unchanged and adds a null state.
        /// </summary>
        public void SearchLeadForDisplayingAsync(string strName, string strPostCode, string strStreet, string strCity, string strState, string strMobile, string strPhoneNo, string strLeadRef, string strHandSet, string strTariff, int ibSuspected, int ibDeleted, string strTown, string strNetworkReference, string strCustomerReference, int LeadSourceID, string strCompanyName, string strDealerCode, int CustomerTypeID, int bVerified, int bShowAll) {
            this.SearchLeadForDisplayingAsync(strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll, null);
        }
        
        /// <summary>
        /// userState is not sent to the server. It stays on the client and only reappears in the
        /// completed event.
        /// </summary>
        public void SearchLeadForDisplayingAsync(string strName, string strPostCode, string strStreet, string strCity, string strState, string strMobile, string strPhoneNo, string strLeadRef, string strHandSet, string strTariff, int ibSuspected, int ibDeleted, string strTown, string strNetworkReference, string strCustomerReference, int LeadSourceID, string strCompanyName, string strDealerCode, int CustomerTypeID, int bVerified, int bShowAll, object userState) {
            if ((this.SearchLeadForDisplayingOperationCompleted == null)) {
                this.SearchLeadForDisplayingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchLeadForDisplayingOperationCompleted);
            }
            // Any change to the order of this array has to be mirrored in the blocking call's
            // array so the two paths stay in step.
            this.InvokeAsync("SearchLeadForDisplaying", new object[] {
                        strName,
                        strPostCode,
                        strStreet,
                        strCity,
                        strState,
                        strMobile,
                        strPhoneNo,
                        strLeadRef,
                        strHandSet,
                        strTariff,
                        ibSuspected,
                        ibDeleted,
                        strTown,
                        strNetworkReference,
                        strCustomerReference,
                        LeadSourceID,
                        strCompanyName,
                        strDealerCode,
                        CustomerTypeID,
                        bVerified,
                        bShowAll}, this.SearchLeadForDisplayingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires once the search reply has been received and deserialized, or once the call has
        /// failed or been cancelled.
        /// </summary>
        private void OnSearchLeadForDisplayingOperationCompleted(object arg) {
            if ((this.SearchLeadForDisplayingCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler reads the DataSet from the wrapped results, so a failed call yields
                // Error rather than data.
                this.SearchLeadForDisplayingCompletedEvent?.Invoke(this, new SearchLeadForDisplayingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation answers with a single boolean instead of a DataSet, and no header is
        /// attached to it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDeleteAsMark", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool LeadDeleteAsMark(int iLeadID, string strDealerCode) {
            // The lead id and dealer code are the only inputs. What the server does with them is
            // decided there.
            object[] results = this.Invoke("LeadDeleteAsMark", new object[] {
                        iLeadID,
                        strDealerCode});
            // The unboxing cast needs a boxed bool at index 0. A null element would throw
            // NullReferenceException rather than yield false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Uses a null state, so concurrent deletions cannot be told apart by UserState in the
        /// event.
        /// </summary>
        public void LeadDeleteAsMarkAsync(int iLeadID, string strDealerCode) {
            this.LeadDeleteAsMarkAsync(iLeadID, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns before the server answers, so the boolean outcome is available only through
        /// LeadDeleteAsMarkCompletedEvent.
        /// </summary>
        public void LeadDeleteAsMarkAsync(int iLeadID, string strDealerCode, object userState) {
            if ((this.LeadDeleteAsMarkOperationCompleted == null)) {
                this.LeadDeleteAsMarkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadDeleteAsMarkOperationCompleted);
            }
            // Sends the same two values as the blocking LeadDeleteAsMark.
            this.InvokeAsync("LeadDeleteAsMark", new object[] {
                        iLeadID,
                        strDealerCode}, this.LeadDeleteAsMarkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the boolean reply, or the error, to subscribers.
        /// </summary>
        private void OnLeadDeleteAsMarkOperationCompleted(object arg) {
            if ((this.LeadDeleteAsMarkCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool stays boxed inside Results until the typed args object exposes it to
                // the handler.
                this.LeadDeleteAsMarkCompletedEvent?.Invoke(this, new LeadDeleteAsMarkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends whatever object the cCalritroAuthenticationValue member holds at call time as a
        /// SOAP header on this request, so that member has to be set before calling. The
        /// byte-returning sibling CustomerAllDataLoadByte has no header attribute and sends no such
        /// header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerAllDataLoad(int iCustomerID, string strDealerCode) {
            // The header is attached by the base class from the attribute above. Nothing in this
            // array carries it.
            object[] results = this.Invoke("CustomerAllDataLoad", new object[] {
                        iCustomerID,
                        strDealerCode});
            // Returns the customer data as a DataSet built from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state. The header member is read when the call starts, not here.
        /// </summary>
        public void CustomerAllDataLoadAsync(int iCustomerID, string strDealerCode) {
            this.CustomerAllDataLoadAsync(iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Because the header comes from a member of this object, changing that member while calls
        /// are pending affects only requests started after the change.
        /// </summary>
        public void CustomerAllDataLoadAsync(int iCustomerID, string strDealerCode, object userState) {
            if ((this.CustomerAllDataLoadOperationCompleted == null)) {
                this.CustomerAllDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAllDataLoadOperationCompleted);
            }
            // The same operation name and argument order as the blocking call keep both paths on
            // one server operation.
            this.InvokeAsync("CustomerAllDataLoad", new object[] {
                        iCustomerID,
                        strDealerCode}, this.CustomerAllDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerAllDataLoadCompletedEvent only if a handler is attached.
        /// </summary>
        private void OnCustomerAllDataLoadOperationCompleted(object arg) {
            if ((this.CustomerAllDataLoadCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A server rejection of the header, if one occurs, appears here as Error.
                this.CustomerAllDataLoadCompletedEvent?.Invoke(this, new CustomerAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same inputs as CustomerAllDataLoad but returns raw bytes, and sends no
        /// authentication header. The return attribute makes the serializer read the element text
        /// as base64, so the three bytes 1, 2 and 3 travel as the four characters AQID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllDataLoadByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerAllDataLoadByte(int iCustomerID, string strDealerCode) {
            // Only the two identifying values are sent. The byte content is produced by the
            // server.
            object[] results = this.Invoke("CustomerAllDataLoadByte", new object[] {
                        iCustomerID,
                        strDealerCode});
            // The array is passed back as decoded from base64, and nothing here interprets it, so
            // the caller decides how to turn it into data.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Adds a null state for callers that start only one call at a time.
        /// </summary>
        public void CustomerAllDataLoadByteAsync(int iCustomerID, string strDealerCode) {
            this.CustomerAllDataLoadByteAsync(iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// The decoded byte array reaches the handler through
        /// CustomerAllDataLoadByteCompletedEvent, not as a return value.
        /// </summary>
        public void CustomerAllDataLoadByteAsync(int iCustomerID, string strDealerCode, object userState) {
            if ((this.CustomerAllDataLoadByteOperationCompleted == null)) {
                this.CustomerAllDataLoadByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAllDataLoadByteOperationCompleted);
            }
            // Uses the same operation name as the blocking method so both paths reach the same
            // server operation.
            this.InvokeAsync("CustomerAllDataLoadByte", new object[] {
                        iCustomerID,
                        strDealerCode}, this.CustomerAllDataLoadByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Skips raising the event when nobody listens, so the bytes are discarded.
        /// </summary>
        private void OnCustomerAllDataLoadByteOperationCompleted(object arg) {
            if ((this.CustomerAllDataLoadByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The byte array stays inside Results until the typed args object exposes it.
                this.CustomerAllDataLoadByteCompletedEvent?.Invoke(this, new CustomerAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Mirrors CustomerAllDataLoadByte for a lead id. It also returns base64-decoded bytes and
        /// sends no header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAllDataLoadByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] LeadAllDataLoadByte(int iLeadID, string strDealerCode) {
            // The lead id goes first, as the server's parameter order requires.
            object[] results = this.Invoke("LeadAllDataLoadByte", new object[] {
                        iLeadID,
                        strDealerCode});
            // The cast yields null if the element is null. Otherwise it holds the decoded bytes of
            // the response.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void LeadAllDataLoadByteAsync(int iLeadID, string strDealerCode) {
            this.LeadAllDataLoadByteAsync(iLeadID, strDealerCode, null);
        }
        
        /// <summary>
        /// Each call posts its own completion, and matching overlapping replies relies on distinct
        /// userState values.
        /// </summary>
        public void LeadAllDataLoadByteAsync(int iLeadID, string strDealerCode, object userState) {
            if ((this.LeadAllDataLoadByteOperationCompleted == null)) {
                this.LeadAllDataLoadByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadAllDataLoadByteOperationCompleted);
            }
            // Keeps the array identical to the blocking method's.
            this.InvokeAsync("LeadAllDataLoadByte", new object[] {
                        iLeadID,
                        strDealerCode}, this.LeadAllDataLoadByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when LeadAllDataLoadByteAsync was called.
        /// </summary>
        private void OnLeadAllDataLoadByteOperationCompleted(object arg) {
            if ((this.LeadAllDataLoadByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState go into
                // LeadAllDataLoadByteCompletedEventArgs unchanged.
                this.LeadAllDataLoadByteCompletedEvent?.Invoke(this, new LeadAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only a dealer code. The header attribute below sends the authentication member
        /// with the call, and the order of the two attributes has no effect.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllLookupDataDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet CustomerB2BAllLookupDataDataLoad(string strDealerCode) {
            // Even a single argument has to be wrapped in an array. The dealer code becomes the
            // request's only child element.
            object[] results = this.Invoke("CustomerB2BAllLookupDataDataLoad", new object[] {
                        strDealerCode});
            // Returns lookup data for the dealer code as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void CustomerB2BAllLookupDataDataLoadAsync(string strDealerCode) {
            this.CustomerB2BAllLookupDataDataLoadAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// The full overload takes just the dealer code and the state.
        /// </summary>
        public void CustomerB2BAllLookupDataDataLoadAsync(string strDealerCode, object userState) {
            if ((this.CustomerB2BAllLookupDataDataLoadOperationCompleted == null)) {
                this.CustomerB2BAllLookupDataDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerB2BAllLookupDataDataLoadOperationCompleted);
            }
            // The header member is picked up at the moment this asynchronous call starts.
            this.InvokeAsync("CustomerB2BAllLookupDataDataLoad", new object[] {
                        strDealerCode}, this.CustomerB2BAllLookupDataDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the lookup completed event with the typed args object.
        /// </summary>
        private void OnCustomerB2BAllLookupDataDataLoadOperationCompleted(object arg) {
            if ((this.CustomerB2BAllLookupDataDataLoadCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // On a header or server error, Error is set and the DataSet result is absent.
                this.CustomerB2BAllLookupDataDataLoadCompletedEvent?.Invoke(this, new CustomerB2BAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Loads one customer's B2B data and carries the authentication header, unlike its
        /// byte-returning sibling CustomerB2BAllDataLoadByte.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet CustomerB2BAllDataLoad(int iCustomerID, string strDealerCode) {
            // Customer id first and dealer code second, in the same positional order as the
            // signature.
            object[] results = this.Invoke("CustomerB2BAllDataLoad", new object[] {
                        iCustomerID,
                        strDealerCode});
            // Yields the B2B customer DataSet, or null if the reply element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void CustomerB2BAllDataLoadAsync(int iCustomerID, string strDealerCode) {
            this.CustomerB2BAllDataLoadAsync(iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// The delegate field for this operation is separate from the non-B2B CustomerAllDataLoad
        /// field, so their completions never mix.
        /// </summary>
        public void CustomerB2BAllDataLoadAsync(int iCustomerID, string strDealerCode, object userState) {
            if ((this.CustomerB2BAllDataLoadOperationCompleted == null)) {
                this.CustomerB2BAllDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerB2BAllDataLoadOperationCompleted);
            }
            // Sends the same two values as the blocking call.
            this.InvokeAsync("CustomerB2BAllDataLoad", new object[] {
                        iCustomerID,
                        strDealerCode}, this.CustomerB2BAllDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires after the B2B load completes, fails or is cancelled.
        /// </summary>
        private void OnCustomerB2BAllDataLoadOperationCompleted(object arg) {
            if ((this.CustomerB2BAllDataLoadCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler sees Error if the server rejected the header or the request.
                this.CustomerB2BAllDataLoadCompletedEvent?.Invoke(this, new CustomerB2BAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns the B2B customer data as base64-decoded bytes and sends no header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllDataLoadByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerB2BAllDataLoadByte(int iCustomerID, string strDealerCode) {
            // Uses the same inputs as CustomerB2BAllDataLoad.
            object[] results = this.Invoke("CustomerB2BAllDataLoadByte", new object[] {
                        iCustomerID,
                        strDealerCode});
            // Returns the decoded byte array as received.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void CustomerB2BAllDataLoadByteAsync(int iCustomerID, string strDealerCode) {
            this.CustomerB2BAllDataLoadByteAsync(iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Delivers the bytes through the completed event once the server replies.
        /// </summary>
        public void CustomerB2BAllDataLoadByteAsync(int iCustomerID, string strDealerCode, object userState) {
            if ((this.CustomerB2BAllDataLoadByteOperationCompleted == null)) {
                this.CustomerB2BAllDataLoadByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerB2BAllDataLoadByteOperationCompleted);
            }
            // The operation name string has to match the blocking method's name exactly.
            this.InvokeAsync("CustomerB2BAllDataLoadByte", new object[] {
                        iCustomerID,
                        strDealerCode}, this.CustomerB2BAllDataLoadByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Skips raising the event when no handler is attached.
        /// </summary>
        private void OnCustomerB2BAllDataLoadByteOperationCompleted(object arg) {
            if ((this.CustomerB2BAllDataLoadByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bytes stay in Results until the typed args object exposes them.
                this.CustomerB2BAllDataLoadByteCompletedEvent?.Invoke(this, new CustomerB2BAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches dealer lookup data keyed only by dealer code and attaches the authentication
        /// header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllLookupDataDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerAllLookupDataDataLoad(string strDealerCode) {
            // The single-element array carries the dealer code as the request's only child
            // element.
            object[] results = this.Invoke("DealerAllLookupDataDataLoad", new object[] {
                        strDealerCode});
            // Returns the dealer lookup DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void DealerAllLookupDataDataLoadAsync(string strDealerCode) {
            this.DealerAllLookupDataDataLoadAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// The header member is read when the call starts, as with the other header-carrying
        /// operations.
        /// </summary>
        public void DealerAllLookupDataDataLoadAsync(string strDealerCode, object userState) {
            if ((this.DealerAllLookupDataDataLoadOperationCompleted == null)) {
                this.DealerAllLookupDataDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerAllLookupDataDataLoadOperationCompleted);
            }
            // Uses the same request as the blocking call.
            this.InvokeAsync("DealerAllLookupDataDataLoad", new object[] {
                        strDealerCode}, this.DealerAllLookupDataDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DealerAllLookupDataDataLoadCompletedEvent on the captured context.
        /// </summary>
        private void OnDealerAllLookupDataDataLoadOperationCompleted(object arg) {
            if ((this.DealerAllLookupDataDataLoadCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are passed through to the handler.
                this.DealerAllLookupDataDataLoadCompletedEvent?.Invoke(this, new DealerAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Loads one dealer's full data by miDealerID and dealer code, and attaches the
        /// authentication header. The byte-returning DealerAllDataLoadByte sends no header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerAllDataLoad(int miDealerID, string strDealerCode) {
            // miDealerID is sent first, as required by its position in the signature.
            object[] results = this.Invoke("DealerAllDataLoad", new object[] {
                        miDealerID,
                        strDealerCode});
            // Returns the dealer DataSet, or null for a null reply element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void DealerAllDataLoadAsync(int miDealerID, string strDealerCode) {
            this.DealerAllDataLoadAsync(miDealerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Stores its completion delegate on first use, independently of the other operations.
        /// </summary>
        public void DealerAllDataLoadAsync(int miDealerID, string strDealerCode, object userState) {
            if ((this.DealerAllDataLoadOperationCompleted == null)) {
                this.DealerAllDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerAllDataLoadOperationCompleted);
            }
            // Sends the same two values as the blocking DealerAllDataLoad.
            this.InvokeAsync("DealerAllDataLoad", new object[] {
                        miDealerID,
                        strDealerCode}, this.DealerAllDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires when the dealer load finishes, fails or is cancelled.
        /// </summary>
        private void OnDealerAllDataLoadOperationCompleted(object arg) {
            if ((this.DealerAllDataLoadCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A rejected header shows up as Error in the args object.
                this.DealerAllDataLoadCompletedEvent?.Invoke(this, new DealerAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns the dealer data as base64-decoded bytes without an authentication header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllDataLoadByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerAllDataLoadByte(int miDealerID, string strDealerCode) {
            // Uses the same inputs as DealerAllDataLoad.
            object[] results = this.Invoke("DealerAllDataLoadByte", new object[] {
                        miDealerID,
                        strDealerCode});
            // Returns the decoded byte array as received.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void DealerAllDataLoadByteAsync(int miDealerID, string strDealerCode) {
            this.DealerAllDataLoadByteAsync(miDealerID, strDealerCode, null);
        }
        
        /// <summary>
        /// The reply bytes arrive only through DealerAllDataLoadByteCompletedEvent.
        /// </summary>
        public void DealerAllDataLoadByteAsync(int miDealerID, string strDealerCode, object userState) {
            if ((this.DealerAllDataLoadByteOperationCompleted == null)) {
                this.DealerAllDataLoadByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerAllDataLoadByteOperationCompleted);
            }
            // The operation name string has to match the blocking method's name.
            this.InvokeAsync("DealerAllDataLoadByte", new object[] {
                        miDealerID,
                        strDealerCode}, this.DealerAllDataLoadByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Skips raising the event when nobody subscribes.
        /// </summary>
        private void OnDealerAllDataLoadByteOperationCompleted(object arg) {
            if ((this.DealerAllDataLoadByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in the typed args object for the handler.
                this.DealerAllDataLoadByteCompletedEvent?.Invoke(this, new DealerAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only a dealer code, returns a DataSet, and sends no header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DirectAccessDealerConnections", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DirectAccessDealerConnections(string strDealerCode) {
            // The dealer code is the sole child element of the request.
            object[] results = this.Invoke("DirectAccessDealerConnections", new object[] {
                        strDealerCode});
            // Returns the DataSet built from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void DirectAccessDealerConnectionsAsync(string strDealerCode) {
            this.DirectAccessDealerConnectionsAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// The full overload for DirectAccessDealerConnections takes only the dealer code and the
        /// state.
        /// </summary>
        public void DirectAccessDealerConnectionsAsync(string strDealerCode, object userState) {
            if ((this.DirectAccessDealerConnectionsOperationCompleted == null)) {
                this.DirectAccessDealerConnectionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDirectAccessDealerConnectionsOperationCompleted);
            }
            // Sends the same single value as the blocking call.
            this.InvokeAsync("DirectAccessDealerConnections", new object[] {
                        strDealerCode}, this.DirectAccessDealerConnectionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires once the connections call finishes.
        /// </summary>
        private void OnDirectAccessDealerConnectionsOperationCompleted(object arg) {
            if ((this.DirectAccessDealerConnectionsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState go into the typed args object unchanged.
                this.DirectAccessDealerConnectionsCompletedEvent?.Invoke(this, new DirectAccessDealerConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Answers with a boolean for a customer id and dealer code, and sends no header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCustomerTransactions", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckCustomerTransactions(int CustomerID, string strDealerCode) {
            // CustomerID goes first and the dealer code second, in signature order.
            object[] results = this.Invoke("CheckCustomerTransactions", new object[] {
                        CustomerID,
                        strDealerCode});
            // The unboxing cast needs a boxed bool at index 0. A null element would throw
            // NullReferenceException rather than yield false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state.
        /// </summary>
        public void CheckCustomerTransactionsAsync(int CustomerID, string strDealerCode) {
            this.CheckCustomerTransactionsAsync(CustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// The boolean answer reaches the caller only through
        /// CheckCustomerTransactionsCompletedEvent.
        /// </summary>
        public void CheckCustomerTransactionsAsync(int CustomerID, string strDealerCode, object userState) {
            if ((this.CheckCustomerTransactionsOperationCompleted == null)) {
                this.CheckCustomerTransactionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckCustomerTransactionsOperationCompleted);
            }
            // Keeps the same argument order as the blocking call.
            this.InvokeAsync("CheckCustomerTransactions", new object[] {
                        CustomerID,
                        strDealerCode}, this.CheckCustomerTransactionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when CheckCustomerTransactionsAsync was called.
        /// </summary>
        private void OnCheckCustomerTransactionsOperationCompleted(object arg) {
            if ((this.CheckCustomerTransactionsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler receives the boolean inside the typed args object, or Error if the
                // call failed.
                this.CheckCustomerTransactionsCompletedEvent?.Invoke(this, new CheckCustomerTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
