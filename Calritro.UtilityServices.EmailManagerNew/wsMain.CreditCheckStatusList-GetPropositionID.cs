/*
 * Client-side SOAP proxy operations for a remote web service covering credit checks, proof review
 * and notifications, proof saves and product ID lookups, each sent as a document/literal wrapped
 * request. Each operation follows one pattern: a blocking method calls Invoke with its arguments
 * in signature order and casts the first returned value; an Async pair starts the same call
 * through InvokeAsync; a private completion handler turns the framework's InvokeCompletedEventArgs
 * into a typed event. Per-operation callback delegate fields are created lazily on the first async
 * call and reused afterwards. Every operation sends a strDealerCode argument alongside its own
 * parameters.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public void Get3IDsAsync(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode) {
            // Forwards with a null userState, so the Get3IDsCompleted event reports null in
            // UserState and cannot tell overlapping Get3IDs calls apart; use the other overload
            // when several may be outstanding at once.
            this.Get3IDsAsync(iproposition, itariffId, ihandsetid, addtions, strDealerCode, null);
        }
        
        /// <remarks/>
        public void Get3IDsAsync(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode, object userState) {
            // The callback delegate is built on the first async Get3IDs call and kept in the
            // field, so later calls reuse one instance instead of allocating a new delegate each
            // time; it is shared by every Get3IDs call on this proxy instance.
            if ((this.Get3IDsOperationCompleted == null)) {
                this.Get3IDsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGet3IDsOperationCompleted);
            }
            // The operation name must match the proxy method that carries the SoapDocumentMethod
            // attribute, because the framework looks up serialization metadata by that name. The
            // array must list the arguments in that method's parameter order. The call returns at
            // once, and the response is later delivered to the stored callback together with
            // userState.
            this.InvokeAsync("Get3IDs", new object[] {
                        iproposition,
                        itariffId,
                        ihandsetid,
                        addtions,
                        strDealerCode}, this.Get3IDsOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when an async Get3IDs call ends, whether it succeeded, failed or was cancelled; it
        /// is the only route by which the outcome reaches callers.
        /// </summary>
        private void OnGet3IDsOperationCompleted(object arg) {
            // With no handler attached, the result and any error are silently discarded, so
            // subscribe to the event before starting the call.
            if ((this.Get3IDsCompleted != null)) {
                // The cast holds because InvokeAsync hands its callback an
                // InvokeCompletedEventArgs for this operation.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied unchanged into the typed
                // arguments; handlers should check Error and Cancelled before reading the result.
                this.Get3IDsCompleted(this, new Get3IDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreditCheckStatusList(string strDealerCode) {
            // Invoke blocks the calling thread until the response arrives. A server-side fault
            // surfaces as a SoapException and a transport failure as a WebException, so nothing
            // after this line runs on failure. Because of the Wrapped parameter style, the single
            // argument travels as a child element of a request element named after the operation.
            object[] results = this.Invoke("CreditCheckStatusList", new object[] {
                        strDealerCode});
            // Index 0 of results holds the method's return value, and any out parameters would
            // follow it. The direct cast throws if the deserialized value is of another type, but
            // passes a null through unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CreditCheckStatusListAsync(string strDealerCode) {
            // Same null-userState forwarding as the other single-argument overloads; completion is
            // still reported through CreditCheckStatusListCompleted.
            this.CreditCheckStatusListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CreditCheckStatusListAsync(string strDealerCode, object userState) {
            // Lazily created once and then reused for every async CreditCheckStatusList call on
            // this instance.
            if ((this.CreditCheckStatusListOperationCompleted == null)) {
                this.CreditCheckStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCheckStatusListOperationCompleted);
            }
            // The completion is raised through the AsyncOperation the framework creates here. It
            // therefore runs on the synchronization context current at this call, or on a pool
            // thread when there is none.
            this.InvokeAsync("CreditCheckStatusList", new object[] {
                        strDealerCode}, this.CreditCheckStatusListOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the finished CreditCheckStatusList call to its event; with no subscriber the
        /// outcome is lost.
        /// </summary>
        private void OnCreditCheckStatusListOperationCompleted(object arg) {
            if ((this.CreditCheckStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed arguments wrap the raw Results array, whose first element is the
                // DataSet the blocking variant would have returned.
                this.CreditCheckStatusListCompleted(this, new CreditCheckStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/CreditCheckList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreditCheckList(int CreditCheckID, string strDealerCode) {
            // The argument order CreditCheckID, then strDealerCode, must follow the signature,
            // because values are matched to parameter elements by position in this array.
            object[] results = this.Invoke("CreditCheckList", new object[] {
                        CreditCheckID,
                        strDealerCode});
            // The DataSet comes back through XML serialization, so it is a new object built from
            // the response and shares no instance with anything on the client.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CreditCheckListAsync(int CreditCheckID, string strDealerCode) {
            // Passes null as userState to the full overload below.
            this.CreditCheckListAsync(CreditCheckID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CreditCheckListAsync(int CreditCheckID, string strDealerCode, object userState) {
            // Created on first use; a second concurrent CreditCheckList call reuses the same
            // delegate and is told apart only by its userState.
            if ((this.CreditCheckListOperationCompleted == null)) {
                this.CreditCheckListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCheckListOperationCompleted);
            }
            // Pass a distinct userState for each concurrent call so that completions and
            // CancelAsync can target one call.
            this.InvokeAsync("CreditCheckList", new object[] {
                        CreditCheckID,
                        strDealerCode}, this.CreditCheckListOperationCompleted, userState);
        }

        /// <summary>
        /// Invoked once per finished CreditCheckList request, including failed and cancelled ones.
        /// </summary>
        private void OnCreditCheckListOperationCompleted(object arg) {
            if ((this.CreditCheckListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is raised with this proxy as sender, so one handler can serve several
                // proxy instances.
                this.CreditCheckListCompleted(this, new CreditCheckListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/SaveCreditCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveCreditCheck(System.Data.DataSet dsChanges, string strDealerCode) {
            // The whole dsChanges DataSet is serialized into the request, so its size directly
            // affects request size and time. The service returns a DataSet in reply, and it does
            // not replace the caller's dsChanges object.
            object[] results = this.Invoke("SaveCreditCheck", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is the first element of results; callers that need the saved state must
            // use this returned DataSet rather than the one they sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCreditCheckAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState; concurrent saves through this overload cannot be
            // distinguished in the completion event.
            this.SaveCreditCheckAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCreditCheckAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy, one-time creation of the save callback, shared by all async saves on this
            // instance.
            if ((this.SaveCreditCheckOperationCompleted == null)) {
                this.SaveCreditCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCreditCheckOperationCompleted);
            }
            // dsChanges is captured in the argument array here and serialized later on the
            // background request, so changing the DataSet before the completion event could affect
            // what is sent.
            this.InvokeAsync("SaveCreditCheck", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveCreditCheckOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the save outcome; any server fault arrives in Error rather than being thrown
        /// here.
        /// </summary>
        private void OnSaveCreditCheckOperationCompleted(object arg) {
            if ((this.SaveCreditCheckCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers read the returned DataSet from the typed arguments only after checking
                // Error and Cancelled.
                this.SaveCreditCheckCompleted(this, new SaveCreditCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofReviewStatusUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProofReviewStatusUpdate(int iConnectionID, int iProofReviewStatusID, int iProofQualityID, string sProofComment, System.DateTime dtUpdatedDate, int iUpdatedEmployeeID, bool bManager, string strDealerCode) {
            // Eight values go out in signature order; dtUpdatedDate is sent as an xsd:dateTime
            // text value, and bManager and the IDs as plain literal elements.
            object[] results = this.Invoke("ProofReviewStatusUpdate", new object[] {
                        iConnectionID,
                        iProofReviewStatusID,
                        iProofQualityID,
                        sProofComment,
                        dtUpdatedDate,
                        iUpdatedEmployeeID,
                        bManager,
                        strDealerCode});
            // Unboxes the bool return value; the cast needs results[0] to be a boxed bool, which
            // the response deserialization for this method's return type produces.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProofReviewStatusUpdateAsync(int iConnectionID, int iProofReviewStatusID, int iProofQualityID, string sProofComment, System.DateTime dtUpdatedDate, int iUpdatedEmployeeID, bool bManager, string strDealerCode) {
            // Forwards all eight arguments plus a null userState.
            this.ProofReviewStatusUpdateAsync(iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofReviewStatusUpdateAsync(int iConnectionID, int iProofReviewStatusID, int iProofQualityID, string sProofComment, System.DateTime dtUpdatedDate, int iUpdatedEmployeeID, bool bManager, string strDealerCode, object userState) {
            // Created on the first async status update and reused after that.
            if ((this.ProofReviewStatusUpdateOperationCompleted == null)) {
                this.ProofReviewStatusUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofReviewStatusUpdateOperationCompleted);
            }
            // The argument list duplicates the one in the blocking method; both must be changed
            // together if the signature ever changes, or the request will not match the method
            // metadata.
            this.InvokeAsync("ProofReviewStatusUpdate", new object[] {
                        iConnectionID,
                        iProofReviewStatusID,
                        iProofQualityID,
                        sProofComment,
                        dtUpdatedDate,
                        iUpdatedEmployeeID,
                        bManager,
                        strDealerCode}, this.ProofReviewStatusUpdateOperationCompleted, userState);
        }

        /// <summary>
        /// Delivers the bool outcome of an async status update; with no handler attached the result
        /// is dropped.
        /// </summary>
        private void OnProofReviewStatusUpdateOperationCompleted(object arg) {
            if ((this.ProofReviewStatusUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results carries the boxed bool at index 0 for the typed arguments to expose.
                this.ProofReviewStatusUpdateCompleted(this, new ProofReviewStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofReviewPendingList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProofReviewPendingList(int iSiteID, int iEmployeeID, int iReviewStatusID, System.DateTime dtSaleFromDate, System.DateTime dtSaleToDate, int iChannelID, bool bShowOnlyInAdequate, string strDealerCode, int iProofQualityID) {
            // Nine arguments in signature order. Unlike most operations here, strDealerCode is not
            // last: iProofQualityID follows it, so the array must keep that position.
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
            // The return element is declared base64Binary, so the base64 text in the response is
            // decoded into this byte array; how the bytes are laid out is defined by the service.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProofReviewPendingListAsync(int iSiteID, int iEmployeeID, int iReviewStatusID, System.DateTime dtSaleFromDate, System.DateTime dtSaleToDate, int iChannelID, bool bShowOnlyInAdequate, string strDealerCode, int iProofQualityID) {
            // Null-userState forwarding for the nine-argument list.
            this.ProofReviewPendingListAsync(iSiteID, iEmployeeID, iReviewStatusID, dtSaleFromDate, dtSaleToDate, iChannelID, bShowOnlyInAdequate, strDealerCode, iProofQualityID, null);
        }
        
        /// <remarks/>
        public void ProofReviewPendingListAsync(int iSiteID, int iEmployeeID, int iReviewStatusID, System.DateTime dtSaleFromDate, System.DateTime dtSaleToDate, int iChannelID, bool bShowOnlyInAdequate, string strDealerCode, int iProofQualityID, object userState) {
            // Built once on first use and shared by all async ProofReviewPendingList calls on this
            // instance.
            if ((this.ProofReviewPendingListOperationCompleted == null)) {
                this.ProofReviewPendingListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofReviewPendingListOperationCompleted);
            }
            // Same nine values in the same order as the blocking call, with strDealerCode eighth
            // and iProofQualityID ninth.
            this.InvokeAsync("ProofReviewPendingList", new object[] {
                        iSiteID,
                        iEmployeeID,
                        iReviewStatusID,
                        dtSaleFromDate,
                        dtSaleToDate,
                        iChannelID,
                        bShowOnlyInAdequate,
                        strDealerCode,
                        iProofQualityID}, this.ProofReviewPendingListOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the decoded byte array result of an async pending-list call to its event.
        /// </summary>
        private void OnProofReviewPendingListOperationCompleted(object arg) {
            if ((this.ProofReviewPendingListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The byte array sits at Results index 0; a handler reading it after an error gets
                // nothing useful, so it should check Error first.
                this.ProofReviewPendingListCompleted(this, new ProofReviewPendingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofNotificationsDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofNotificationsDetails(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode) {
            // Five values in order: site, the from and to dates, the bool flag, then
            // strDealerCode. These are the same leading values ProofNotifications sends before its
            // three extra IDs.
            object[] results = this.Invoke("ProofNotificationsDetails", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        strDealerCode});
            // The returned DataSet is deserialized from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofNotificationsDetailsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode) {
            // Forwards with a null userState.
            this.ProofNotificationsDetailsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofNotificationsDetailsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, string strDealerCode, object userState) {
            // Lazy delegate creation keeps one callback for all ProofNotificationsDetails calls.
            if ((this.ProofNotificationsDetailsOperationCompleted == null)) {
                this.ProofNotificationsDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofNotificationsDetailsOperationCompleted);
            }
            // Argument order here must match the blocking ProofNotificationsDetails signature
            // exactly.
            this.InvokeAsync("ProofNotificationsDetails", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        strDealerCode}, this.ProofNotificationsDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProofNotificationsDetailsCompleted only if someone has subscribed.
        /// </summary>
        private void OnProofNotificationsDetailsOperationCompleted(object arg) {
            if ((this.ProofNotificationsDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the four raw outcome values unchanged into the typed arguments.
                this.ProofNotificationsDetailsCompleted(this, new ProofNotificationsDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofNotifications", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofNotifications(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            // Extends the ProofNotificationsDetails argument list with NotificationType,
            // EmployeeID and ApplicationID before strDealerCode. The two operations are distinct
            // SOAP actions, so they are not interchangeable.
            object[] results = this.Invoke("ProofNotifications", new object[] {
                        SiteID,
                        dtDateFrom,
                        dtDateTo,
                        OnlyConnectionsWithoutProof,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            // The first result is cast to a DataSet; a response of any other type throws
            // InvalidCastException here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofNotificationsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            // Forwards the eight arguments with a null userState.
            this.ProofNotificationsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofNotificationsAsync(int SiteID, System.DateTime dtDateFrom, System.DateTime dtDateTo, bool OnlyConnectionsWithoutProof, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            // Created on first async ProofNotifications call, reused afterwards.
            if ((this.ProofNotificationsOperationCompleted == null)) {
                this.ProofNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofNotificationsOperationCompleted);
            }
            // The operation name and order of the eight values must stay aligned with the blocking
            // method of the same name.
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
        /// Completion relay for ProofNotifications; the outcome is discarded when no handler is
        /// attached.
        /// </summary>
        private void OnProofNotificationsOperationCompleted(object arg) {
            if ((this.ProofNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed arguments built from the raw completion; UserState returns whatever object
                // the caller passed to the async overload.
                this.ProofNotificationsCompleted(this, new ProofNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofQualityList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofQualityList(string strDealerCode) {
            // A lookup that sends only strDealerCode and returns a DataSet.
            object[] results = this.Invoke("ProofQualityList", new object[] {
                        strDealerCode});
            // Direct cast of the first returned value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofQualityListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.ProofQualityListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofQualityListAsync(string strDealerCode, object userState) {
            // One delegate per proxy instance, created on demand.
            if ((this.ProofQualityListOperationCompleted == null)) {
                this.ProofQualityListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofQualityListOperationCompleted);
            }
            // Starts the background request; the delegate stored just above receives the
            // completion.
            this.InvokeAsync("ProofQualityList", new object[] {
                        strDealerCode}, this.ProofQualityListOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the ProofQualityList completion to its event.
        /// </summary>
        private void OnProofQualityListOperationCompleted(object arg) {
            if ((this.ProofQualityListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handler sees this proxy as sender and the DataSet via the typed arguments.
                this.ProofQualityListCompleted(this, new ProofQualityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofReviewStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofReviewStatusList(string strDealerCode) {
            // Same shape as ProofQualityList, but the operation name selects a different SOAP
            // action; a wrong name string would silently call the other list.
            object[] results = this.Invoke("ProofReviewStatusList", new object[] {
                        strDealerCode});
            // The first value in results is the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofReviewStatusListAsync(string strDealerCode) {
            // Null-userState forwarding.
            this.ProofReviewStatusListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofReviewStatusListAsync(string strDealerCode, object userState) {
            // Lazily built and reused for later ProofReviewStatusList calls.
            if ((this.ProofReviewStatusListOperationCompleted == null)) {
                this.ProofReviewStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofReviewStatusListOperationCompleted);
            }
            // Starts the async ProofReviewStatusList request with the dealer code as its only
            // argument.
            this.InvokeAsync("ProofReviewStatusList", new object[] {
                        strDealerCode}, this.ProofReviewStatusListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ProofReviewStatusListCompleted when a handler is present.
        /// </summary>
        private void OnProofReviewStatusListOperationCompleted(object arg) {
            if ((this.ProofReviewStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw completion fields are copied into the typed event arguments.
                this.ProofReviewStatusListCompleted(this, new ProofReviewStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofConnectionList(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode) {
            // Three ID filters then strDealerCode, in the signature order the request
            // serialization needs.
            object[] results = this.Invoke("ProofConnectionList", new object[] {
                        iProofConnectionID,
                        iProofID,
                        iConnectionID,
                        strDealerCode});
            // Returned DataSet from the first result slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofConnectionListAsync(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode) {
            // Forwards the four arguments with a null userState.
            this.ProofConnectionListAsync(iProofConnectionID, iProofID, iConnectionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofConnectionListAsync(int iProofConnectionID, int iProofID, int iConnectionID, string strDealerCode, object userState) {
            // Created once per instance on first async use.
            if ((this.ProofConnectionListOperationCompleted == null)) {
                this.ProofConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofConnectionListOperationCompleted);
            }
            // Keeps the same argument order as the blocking ProofConnectionList.
            this.InvokeAsync("ProofConnectionList", new object[] {
                        iProofConnectionID,
                        iProofID,
                        iConnectionID,
                        strDealerCode}, this.ProofConnectionListOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the completed ProofConnectionList request.
        /// </summary>
        private void OnProofConnectionListOperationCompleted(object arg) {
            if ((this.ProofConnectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed arguments expose the DataSet held at Results index 0.
                this.ProofConnectionListCompleted(this, new ProofConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofCustomerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofCustomerList(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode) {
            // The ProofCustomerList counterpart of ProofConnectionList, with iProofCustomerID and
            // iCustomerID in place of the connection IDs; the order must still match the
            // signature.
            object[] results = this.Invoke("ProofCustomerList", new object[] {
                        iProofCustomerID,
                        iProofID,
                        iCustomerID,
                        strDealerCode});
            // The returned DataSet is taken from results index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofCustomerListAsync(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode) {
            // Forwards with a null userState.
            this.ProofCustomerListAsync(iProofCustomerID, iProofID, iCustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofCustomerListAsync(int iProofCustomerID, int iProofID, int iCustomerID, string strDealerCode, object userState) {
            // One-time callback creation, shared by concurrent ProofCustomerList calls.
            if ((this.ProofCustomerListOperationCompleted == null)) {
                this.ProofCustomerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofCustomerListOperationCompleted);
            }
            // The four values are serialized in this order on the background request.
            this.InvokeAsync("ProofCustomerList", new object[] {
                        iProofCustomerID,
                        iProofID,
                        iCustomerID,
                        strDealerCode}, this.ProofCustomerListOperationCompleted, userState);
        }

        /// <summary>
        /// Completion relay; without a subscriber the result is lost.
        /// </summary>
        private void OnProofCustomerListOperationCompleted(object arg) {
            if ((this.ProofCustomerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the raw outcome into ProofCustomerListCompletedEventArgs.
                this.ProofCustomerListCompleted(this, new ProofCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofConnectionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProofConnectionSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the entire dsChanges DataSet; the reply is a single bool rather than an
            // updated DataSet, so no saved state comes back to the client.
            object[] results = this.Invoke("ProofConnectionSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the bool result; the cast requires a boxed bool at index 0.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProofConnectionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null-userState forwarding.
            this.ProofConnectionSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofConnectionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy delegate creation for async ProofConnectionSave calls.
            if ((this.ProofConnectionSaveOperationCompleted == null)) {
                this.ProofConnectionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofConnectionSaveOperationCompleted);
            }
            // dsChanges is referenced, not serialized, at this point; it is written out when the
            // background request runs.
            this.InvokeAsync("ProofConnectionSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProofConnectionSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Delivers the bool save outcome, or the error, to subscribers.
        /// </summary>
        private void OnProofConnectionSaveOperationCompleted(object arg) {
            if ((this.ProofConnectionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Result, error and cancel state are passed on together for the handler to
                // inspect.
                this.ProofConnectionSaveCompleted(this, new ProofConnectionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/ProofEntrySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ProofEntrySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Same request shape as ProofConnectionSave, but the service replies with an int
            // instead of a bool.
            object[] results = this.Invoke("ProofEntrySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes an int from the first result; a different boxed type would throw
            // InvalidCastException.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void ProofEntrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.ProofEntrySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofEntrySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Created on first use and then reused.
            if ((this.ProofEntrySaveOperationCompleted == null)) {
                this.ProofEntrySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofEntrySaveOperationCompleted);
            }
            // Starts the async ProofEntrySave request with the DataSet and dealer code.
            this.InvokeAsync("ProofEntrySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProofEntrySaveOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the int result of an async ProofEntrySave call.
        /// </summary>
        private void OnProofEntrySaveOperationCompleted(object arg) {
            if ((this.ProofEntrySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The int is carried in Results index 0 for the typed arguments.
                this.ProofEntrySaveCompleted(this, new ProofEntrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        public void ProofListAsync(int iConnectionID, int iCustomerID, int iProofID, int iImageFilterType, string strDealerCode, object userState) {
            // Same lazy, once-per-instance creation as the other operations, here for ProofList.
            if ((this.ProofListOperationCompleted == null)) {
                this.ProofListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofListOperationCompleted);
            }
            // The name "ProofList" selects that operation's metadata on this proxy; the five
            // values must follow that method's parameter order, with iImageFilterType fourth and
            // strDealerCode last.
            this.InvokeAsync("ProofList", new object[] {
                        iConnectionID,
                        iCustomerID,
                        iProofID,
                        iImageFilterType,
                        strDealerCode}, this.ProofListOperationCompleted, userState);
        }

        /// <summary>
        /// Relays a finished ProofList request; the outcome is dropped if no handler is attached.
        /// </summary>
        private void OnProofListOperationCompleted(object arg) {
            if ((this.ProofListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion into ProofListCompletedEventArgs for subscribers.
                this.ProofListCompleted(this, new ProofListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/Get3IDs", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet Get3IDs(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode) {
            // The string array addtions is serialized as a whole into the request, in fourth
            // position, matching the signature order the Get3IDsAsync overloads also use.
            object[] results = this.Invoke("Get3IDs", new object[] {
                        iproposition,
                        itariffId,
                        ihandsetid,
                        addtions,
                        strDealerCode});
            // The returned DataSet is cast from the first result value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/GetDeviceorTariffID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetDeviceorTariffID(int iProductID, string strDealerCode) {
            // Has the same parameters as GetPropositionID but is a separate SOAP action; swapping
            // the operation name strings would still compile and send valid-looking requests.
            object[] results = this.Invoke("GetDeviceorTariffID", new object[] {
                        iProductID,
                        strDealerCode});
            // The string result is cast directly, so a null in the response passes through as
            // null.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetDeviceorTariffIDAsync(int iProductID, string strDealerCode) {
            // Forwards with a null userState.
            this.GetDeviceorTariffIDAsync(iProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetDeviceorTariffIDAsync(int iProductID, string strDealerCode, object userState) {
            // Lazily built callback reused by all async GetDeviceorTariffID calls.
            if ((this.GetDeviceorTariffIDOperationCompleted == null)) {
                this.GetDeviceorTariffIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetDeviceorTariffIDOperationCompleted);
            }
            // Sends the product ID and dealer code under the GetDeviceorTariffID operation name.
            this.InvokeAsync("GetDeviceorTariffID", new object[] {
                        iProductID,
                        strDealerCode}, this.GetDeviceorTariffIDOperationCompleted, userState);
        }

        /// <summary>
        /// Relays the string result to GetDeviceorTariffIDCompleted.
        /// </summary>
        private void OnGetDeviceorTariffIDOperationCompleted(object arg) {
            if ((this.GetDeviceorTariffIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the raw completion data into the typed arguments.
                this.GetDeviceorTariffIDCompleted(this, new GetDeviceorTariffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/calritroservices/wsMain/GetPropositionID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetPropositionID(int iProductID, string strDealerCode) {
            // Same argument shape as GetDeviceorTariffID; only the operation name and SOAP action
            // tell the two apart.
            object[] results = this.Invoke("GetPropositionID", new object[] {
                        iProductID,
                        strDealerCode});
            // Cast of the string return value at index 0.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetPropositionIDAsync(int iProductID, string strDealerCode) {
            // Null-userState forwarding.
            this.GetPropositionIDAsync(iProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetPropositionIDAsync(int iProductID, string strDealerCode, object userState) {
            // Created on the first async GetPropositionID call.
            if ((this.GetPropositionIDOperationCompleted == null)) {
                this.GetPropositionIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetPropositionIDOperationCompleted);
            }
            // Starts the background GetPropositionID request; the completion comes back through
            // the stored delegate.
            this.InvokeAsync("GetPropositionID", new object[] {
                        iProductID,
                        strDealerCode}, this.GetPropositionIDOperationCompleted, userState);
        }

        /// <summary>
        /// Final relay step; the result reaches callers only if GetPropositionIDCompleted has a
        /// handler.
        /// </summary>
        private void OnGetPropositionIDOperationCompleted(object arg) {
            if ((this.GetPropositionIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The string result is exposed through the typed arguments, together with any
                // error or cancel state.
                this.GetPropositionIDCompleted(this, new GetPropositionIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
