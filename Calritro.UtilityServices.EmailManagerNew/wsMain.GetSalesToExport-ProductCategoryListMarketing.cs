/*
 * Sends SOAP requests to the wsMain service operations defined below and returns the DataSet or
 * byte array that each reply carries. These operations cover sales export, dealer returns,
 * clock-in and attendance, clock-in reasons, insurance, e-business suppliers, sale data and
 * marketing product categories. Every operation has a blocking method that passes the operation
 * name and its arguments, in parameter order, to Invoke. All but the last also have two Async
 * methods that start the same call through InvokeAsync. On the first async call, each operation
 * creates a SendOrPostCallback and keeps it for later calls. When a call ends, that callback wraps
 * the outcome in the operation's own event-args type and raises its event on the synchronization
 * context captured at the start. ProductCategoryListMarketing exists here only in blocking form.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSalesToExport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSalesToExport(int virtualSiteID, System.DateTime StartTime, int delay, string DealerCode) {
            // Invoke blocks until the reply arrives. It finds this method's SOAP mapping by the
            // name string, so the string must equal the C# method name. The arguments go into the
            // request by position, so the array must follow the parameter order.
            object[] results = this.Invoke("GetSalesToExport", new object[] {
                        virtualSiteID,
                        StartTime,
                        delay,
                        DealerCode});
            // results[0] holds the return value from the wrapped response. A nil element gives
            // null here, a value of another type fails the cast with InvalidCastException, and a
            // SOAP fault makes Invoke throw before this line.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void GetSalesToExportAsync(int virtualSiteID, System.DateTime StartTime, int delay, string DealerCode) {
            // Forwards a null userState, so the completion event's UserState is null. Callers that
            // run several GetSalesToExport calls at once need the other overload to tell the
            // results apart.
            this.GetSalesToExportAsync(virtualSiteID, StartTime, delay, DealerCode, null);
        }

        /// <remarks/>
        public void GetSalesToExportAsync(int virtualSiteID, System.DateTime StartTime, int delay, string DealerCode, object userState) {
            // The delegate is built on the first asynchronous call and then reused by every later
            // call on this instance. Without the null check, each call would allocate a new
            // delegate.
            if ((this.GetSalesToExportOperationCompleted == null)) {
                this.GetSalesToExportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSalesToExportOperationCompleted);
            }
            // Returns at once. InvokeAsync captures the caller's synchronization context and later
            // hands the callback an InvokeCompletedEventArgs on that context. A non-null userState
            // is expected to be unique among calls still pending on this instance.
            this.InvokeAsync("GetSalesToExport", new object[] {
                        virtualSiteID,
                        StartTime,
                        delay,
                        DealerCode}, this.GetSalesToExportOperationCompleted, userState);
        }

        /// <summary>
        /// Runs on the captured context once the call ends with a result, an error or a
        /// cancellation. It turns the general completion arguments into
        /// GetSalesToExportCompletedEventArgs for subscribers.
        /// </summary>
        private void OnGetSalesToExportOperationCompleted(object arg) {
            // When no handler is attached, the outcome, including any exception in Error, is
            // dropped without notice.
            if ((this.GetSalesToExportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The field is read again here. The null-conditional call keeps a handler removed
                // between the check and this line from causing a NullReferenceException. Results,
                // Error, Cancelled and UserState pass through unchanged.
                this.GetSalesToExportCompletedEvent?.Invoke(this, new GetSalesToExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveDealerReturn(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet is serialized into the request body as XML, which grows with every table
            // and row it holds. strDealerCode follows in second place, matching the parameter
            // list.
            object[] results = this.Invoke("SaveDealerReturn", new object[] {
                        dsChanges,
                        strDealerCode});
            // Like the other DataSet operations, this one gives null when the reply's return
            // element is nil. Callers should check for null before using the tables.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaveDealerReturnAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Delegates to the three-argument overload with a null userState, so the completion
            // cannot be matched to this call by its state object.
            this.SaveDealerReturnAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void SaveDealerReturnAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Created lazily on the first asynchronous SaveDealerReturn call. All later calls on
            // this client share the same callback.
            if ((this.SaveDealerReturnOperationCompleted == null)) {
                this.SaveDealerReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealerReturnOperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking SaveDealerReturn,
            // because InvokeAsync reads that method's SOAP mapping by name.
            this.InvokeAsync("SaveDealerReturn", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveDealerReturnOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SaveDealerReturnCompleted with typed arguments, but only when a handler is
        /// attached at the moment the callback runs.
        /// </summary>
        private void OnSaveDealerReturnOperationCompleted(object arg) {
            if ((this.SaveDealerReturnCompletedEvent != null)) {
                // The cast relies on InvokeAsync passing the callback an InvokeCompletedEventArgs,
                // which is what the library supplies for this callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveDealerReturnCompletedEvent?.Invoke(this, new SaveDealerReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveDealerReturnWithTransaction(System.Data.DataSet dsChanges, string strDealerCode) {
            // Takes the same two arguments, in the same order, as SaveDealerReturn. It is sent
            // under its own operation name and SOAPAction, so the server treats it as a separate
            // operation.
            object[] results = this.Invoke("SaveDealerReturnWithTransaction", new object[] {
                        dsChanges,
                        strDealerCode});
            // Only the first element is read, because the wrapped reply holds the single return
            // value at index zero.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaveDealerReturnWithTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes a null userState, so the SaveDealerReturnWithTransactionCompleted handler
            // sees null in UserState.
            this.SaveDealerReturnWithTransactionAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void SaveDealerReturnWithTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // This callback is independent of the SaveDealerReturn callback. The two operations
            // complete through different delegates and raise different events.
            if ((this.SaveDealerReturnWithTransactionOperationCompleted == null)) {
                this.SaveDealerReturnWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealerReturnWithTransactionOperationCompleted);
            }
            // The argument array must match the blocking method's parameters in count and order,
            // or the request elements carry the wrong values.
            this.InvokeAsync("SaveDealerReturnWithTransaction", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveDealerReturnWithTransactionOperationCompleted, userState);
        }

        /// <summary>
        /// Wraps the finished call in SaveDealerReturnWithTransactionCompletedEventArgs. Without a
        /// subscriber, the outcome is discarded.
        /// </summary>
        private void OnSaveDealerReturnWithTransactionOperationCompleted(object arg) {
            if ((this.SaveDealerReturnWithTransactionCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveDealerReturnWithTransactionCompletedEvent?.Invoke(this, new SaveDealerReturnWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnWithTransactionByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaveDealerReturnWithTransactionByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsByteChanges, string strDealerCode) {
            // The byte array travels as base64 text, about four characters for every three bytes.
            // For example, 3,000 bytes become 4,000 characters in the request.
            object[] results = this.Invoke("SaveDealerReturnWithTransactionByte", new object[] {
                        dsByteChanges,
                        strDealerCode});
            // The base64Binary mapping on the return value makes the serializer decode the reply
            // text back into bytes before this cast.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void SaveDealerReturnWithTransactionByteAsync(byte[] dsByteChanges, string strDealerCode) {
            // Forwards with a null userState. A caller that needs to match the reply to its
            // request uses the four-argument overload.
            this.SaveDealerReturnWithTransactionByteAsync(dsByteChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void SaveDealerReturnWithTransactionByteAsync(byte[] dsByteChanges, string strDealerCode, object userState) {
            // Built once per client instance on first use. The SOAP mapping it relies on comes
            // from the blocking method with the same name.
            if ((this.SaveDealerReturnWithTransactionByteOperationCompleted == null)) {
                this.SaveDealerReturnWithTransactionByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealerReturnWithTransactionByteOperationCompleted);
            }
            // dsByteChanges goes first and strDealerCode second, mirroring the synchronous
            // signature that InvokeAsync looks up.
            this.InvokeAsync("SaveDealerReturnWithTransactionByte", new object[] {
                        dsByteChanges,
                        strDealerCode}, this.SaveDealerReturnWithTransactionByteOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SaveDealerReturnWithTransactionByteCompleted. Whether to read the byte array or
        /// the error is decided by the subscriber from the typed arguments.
        /// </summary>
        private void OnSaveDealerReturnWithTransactionByteOperationCompleted(object arg) {
            if ((this.SaveDealerReturnWithTransactionByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveDealerReturnWithTransactionByteCompletedEvent?.Invoke(this, new SaveDealerReturnWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInOutSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClockInOutSelect(int SiteID, int EmployeeID, System.DateTime ClockInOutDate, bool bClockOut, string strDealerCode) {
            // The five arguments must stay in this order. SiteID and EmployeeID are both int, so
            // swapping them would still compile but would send each value under the other's
            // element.
            object[] results = this.Invoke("ClockInOutSelect", new object[] {
                        SiteID,
                        EmployeeID,
                        ClockInOutDate,
                        bClockOut,
                        strDealerCode});
            // A nil DataSet element in the reply gives null here rather than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ClockInOutSelectAsync(int SiteID, int EmployeeID, System.DateTime ClockInOutDate, bool bClockOut, string strDealerCode) {
            // Delegates with a null userState to the overload that starts the request.
            this.ClockInOutSelectAsync(SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode, null);
        }

        /// <remarks/>
        public void ClockInOutSelectAsync(int SiteID, int EmployeeID, System.DateTime ClockInOutDate, bool bClockOut, string strDealerCode, object userState) {
            // The first asynchronous ClockInOutSelect call creates this delegate, and every later
            // call reuses it.
            if ((this.ClockInOutSelectOperationCompleted == null)) {
                this.ClockInOutSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClockInOutSelectOperationCompleted);
            }
            // ClockInOutDate is written as an XML dateTime, so the value's Kind decides whether a
            // time-zone offset appears in the request.
            this.InvokeAsync("ClockInOutSelect", new object[] {
                        SiteID,
                        EmployeeID,
                        ClockInOutDate,
                        bClockOut,
                        strDealerCode}, this.ClockInOutSelectOperationCompleted, userState);
        }

        /// <summary>
        /// Runs on the captured context after the call ends. It forwards the outcome as
        /// ClockInOutSelectCompletedEventArgs if a handler is attached.
        /// </summary>
        private void OnClockInOutSelectOperationCompleted(object arg) {
            if ((this.ClockInOutSelectCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ClockInOutSelectCompletedEvent?.Invoke(this, new ClockInOutSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInOutUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClockInOutUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Like the other change-saving calls, it sends the whole DataSet and the dealer code
            // as two wrapped parameters, in that order.
            object[] results = this.Invoke("ClockInOutUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply's DataSet is what this method returns. A nil element yields null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ClockInOutUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards a null userState, so concurrent ClockInOutUpdate calls cannot be told apart
            // in the completion handler.
            this.ClockInOutUpdateAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void ClockInOutUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Assigned only while the field is still null, so the callback is created once and
            // shared.
            if ((this.ClockInOutUpdateOperationCompleted == null)) {
                this.ClockInOutUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClockInOutUpdateOperationCompleted);
            }
            // The operation name here must match the C# method name ClockInOutUpdate, or
            // InvokeAsync cannot find its SOAP attribute.
            this.InvokeAsync("ClockInOutUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ClockInOutUpdateOperationCompleted, userState);
        }

        /// <summary>
        /// Delivers the result, error or cancellation of ClockInOutUpdate to subscribers through
        /// typed arguments.
        /// </summary>
        private void OnClockInOutUpdateOperationCompleted(object arg) {
            if ((this.ClockInOutUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ClockInOutUpdateCompletedEvent?.Invoke(this, new ClockInOutUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttendanceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AttendanceList(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode) {
            // Nine arguments, six of them int. The order must match the parameter list exactly,
            // because a swap among the ints would compile unnoticed and send wrong values.
            object[] results = this.Invoke("AttendanceList", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode});
            // Returns the single DataSet from the reply, or null when the element is nil.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void AttendanceListAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode) {
            // Passes every argument through unchanged and adds a null userState.
            this.AttendanceListAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, null);
        }

        /// <remarks/>
        public void AttendanceListAsync(System.DateTime dtDateFrom, System.DateTime dtDateTo, int intChannelID, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, int intType, string strDealerCode, object userState) {
            // Lazily creates the AttendanceList completion callback on first use.
            if ((this.AttendanceListOperationCompleted == null)) {
                this.AttendanceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttendanceListOperationCompleted);
            }
            // Both DateTime arguments are serialized as XML dateTime values, so dtDateFrom and
            // dtDateTo should share the same Kind to keep their offsets consistent.
            this.InvokeAsync("AttendanceList", new object[] {
                        dtDateFrom,
                        dtDateTo,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        intType,
                        strDealerCode}, this.AttendanceListOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards the finished AttendanceList call to its event. No handler means no
        /// notification.
        /// </summary>
        private void OnAttendanceListOperationCompleted(object arg) {
            if ((this.AttendanceListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AttendanceListCompletedEvent?.Invoke(this, new AttendanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonCodeSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClockInTimeReasonCodeSelect(int ClockInTimeReasonCodeID, string strDealerCode) {
            // Sends the reason code ID first and the dealer code second, matching the method's
            // parameter order.
            object[] results = this.Invoke("ClockInTimeReasonCodeSelect", new object[] {
                        ClockInTimeReasonCodeID,
                        strDealerCode});
            // A nil element in the reply gives null here.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ClockInTimeReasonCodeSelectAsync(int ClockInTimeReasonCodeID, string strDealerCode) {
            // Delegates with a null userState to the overload that starts the call.
            this.ClockInTimeReasonCodeSelectAsync(ClockInTimeReasonCodeID, strDealerCode, null);
        }

        /// <remarks/>
        public void ClockInTimeReasonCodeSelectAsync(int ClockInTimeReasonCodeID, string strDealerCode, object userState) {
            // One callback per client instance, created the first time this operation runs
            // asynchronously.
            if ((this.ClockInTimeReasonCodeSelectOperationCompleted == null)) {
                this.ClockInTimeReasonCodeSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClockInTimeReasonCodeSelectOperationCompleted);
            }
            // Reuses the SOAP mapping of the blocking ClockInTimeReasonCodeSelect through the
            // shared operation name.
            this.InvokeAsync("ClockInTimeReasonCodeSelect", new object[] {
                        ClockInTimeReasonCodeID,
                        strDealerCode}, this.ClockInTimeReasonCodeSelectOperationCompleted, userState);
        }

        /// <summary>
        /// Wraps the completed call in ClockInTimeReasonCodeSelectCompletedEventArgs for any
        /// subscriber.
        /// </summary>
        private void OnClockInTimeReasonCodeSelectOperationCompleted(object arg) {
            if ((this.ClockInTimeReasonCodeSelectCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ClockInTimeReasonCodeSelectCompletedEvent?.Invoke(this, new ClockInTimeReasonCodeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClockInTimeReasonSelect(int ClockInTimeReasonID, string strDealerCode) {
            // The ID travels first and the dealer code second. The request is wrapped in an
            // element named after the operation, in the service namespace.
            object[] results = this.Invoke("ClockInTimeReasonSelect", new object[] {
                        ClockInTimeReasonID,
                        strDealerCode});
            // Returns the first result element cast to DataSet. A reply of another type throws
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ClockInTimeReasonSelectAsync(int ClockInTimeReasonID, string strDealerCode) {
            // Forwards with no user state.
            this.ClockInTimeReasonSelectAsync(ClockInTimeReasonID, strDealerCode, null);
        }

        /// <remarks/>
        public void ClockInTimeReasonSelectAsync(int ClockInTimeReasonID, string strDealerCode, object userState) {
            // Created once and cached for later asynchronous ClockInTimeReasonSelect calls.
            if ((this.ClockInTimeReasonSelectOperationCompleted == null)) {
                this.ClockInTimeReasonSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClockInTimeReasonSelectOperationCompleted);
            }
            // Returns immediately. The outcome arrives later through
            // OnClockInTimeReasonSelectOperationCompleted.
            this.InvokeAsync("ClockInTimeReasonSelect", new object[] {
                        ClockInTimeReasonID,
                        strDealerCode}, this.ClockInTimeReasonSelectOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ClockInTimeReasonSelectCompleted on the context captured when the call began.
        /// </summary>
        private void OnClockInTimeReasonSelectOperationCompleted(object arg) {
            if ((this.ClockInTimeReasonSelectCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ClockInTimeReasonSelectCompletedEvent?.Invoke(this, new ClockInTimeReasonSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ClockInTimeReasonUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Like the other update calls, it sends a whole DataSet together with the dealer code.
            object[] results = this.Invoke("ClockInTimeReasonUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Hands back the DataSet returned by the service, or null for a nil reply element.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void ClockInTimeReasonUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes a null userState to the full overload.
            this.ClockInTimeReasonUpdateAsync(dsChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void ClockInTimeReasonUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // This lazy creation means no delegate exists until the first asynchronous
            // ClockInTimeReasonUpdate call.
            if ((this.ClockInTimeReasonUpdateOperationCompleted == null)) {
                this.ClockInTimeReasonUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnClockInTimeReasonUpdateOperationCompleted);
            }
            // The argument order must match ClockInTimeReasonUpdate's parameters: dsChanges, then
            // strDealerCode.
            this.InvokeAsync("ClockInTimeReasonUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ClockInTimeReasonUpdateOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards the outcome to ClockInTimeReasonUpdateCompleted subscribers. If none are
        /// attached, it is dropped.
        /// </summary>
        private void OnClockInTimeReasonUpdateOperationCompleted(object arg) {
            if ((this.ClockInTimeReasonUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ClockInTimeReasonUpdateCompletedEvent?.Invoke(this, new ClockInTimeReasonUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInsurance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveInsurance(System.Data.DataSet DSChanges, string strDealerCode) {
            // DSChanges is serialized into the request as XML, so the request grows with the
            // number of tables and rows it holds.
            object[] results = this.Invoke("SaveInsurance", new object[] {
                        DSChanges,
                        strDealerCode});
            // Returns the reply's DataSet. A nil element gives null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaveInsuranceAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.SaveInsuranceAsync(DSChanges, strDealerCode, null);
        }

        /// <remarks/>
        public void SaveInsuranceAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            // Created on the first asynchronous SaveInsurance call and shared by later calls.
            if ((this.SaveInsuranceOperationCompleted == null)) {
                this.SaveInsuranceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveInsuranceOperationCompleted);
            }
            // Sends the same two arguments, in the same order, as the blocking SaveInsurance.
            this.InvokeAsync("SaveInsurance", new object[] {
                        DSChanges,
                        strDealerCode}, this.SaveInsuranceOperationCompleted, userState);
        }

        /// <summary>
        /// Wraps the result, error or cancellation in SaveInsuranceCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnSaveInsuranceOperationCompleted(object arg) {
            if ((this.SaveInsuranceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveInsuranceCompletedEvent?.Invoke(this, new SaveInsuranceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessSupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EBusinessSupplierList(string strDealerCode) {
            // The only argument is the dealer code, so the array holds a single element.
            object[] results = this.Invoke("EBusinessSupplierList", new object[] {
                        strDealerCode});
            // Returns the reply's DataSet, or null when the element is nil.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void EBusinessSupplierListAsync(string strDealerCode) {
            // Delegates with a null userState.
            this.EBusinessSupplierListAsync(strDealerCode, null);
        }

        /// <remarks/>
        public void EBusinessSupplierListAsync(string strDealerCode, object userState) {
            // Built once per instance and reused for every later asynchronous call.
            if ((this.EBusinessSupplierListOperationCompleted == null)) {
                this.EBusinessSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEBusinessSupplierListOperationCompleted);
            }
            // Starts the request and returns. Completion comes back through the cached callback.
            this.InvokeAsync("EBusinessSupplierList", new object[] {
                        strDealerCode}, this.EBusinessSupplierListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises EBusinessSupplierListCompleted only when a handler is attached.
        /// </summary>
        private void OnEBusinessSupplierListOperationCompleted(object arg) {
            if ((this.EBusinessSupplierListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EBusinessSupplierListCompletedEvent?.Invoke(this, new EBusinessSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessSupplierListBySupplierType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EBusinessSupplierListBySupplierType(int SupplierTypeID, string strDealerCode) {
            // SupplierTypeID goes first, then strDealerCode. A separate operation name keeps this
            // call apart from EBusinessSupplierList on the server.
            object[] results = this.Invoke("EBusinessSupplierListBySupplierType", new object[] {
                        SupplierTypeID,
                        strDealerCode});
            // Returns the single DataSet result.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void EBusinessSupplierListBySupplierTypeAsync(int SupplierTypeID, string strDealerCode) {
            // Forwards with a null userState to the overload that starts the call.
            this.EBusinessSupplierListBySupplierTypeAsync(SupplierTypeID, strDealerCode, null);
        }

        /// <remarks/>
        public void EBusinessSupplierListBySupplierTypeAsync(int SupplierTypeID, string strDealerCode, object userState) {
            // The callback for this operation is separate from EBusinessSupplierList's, so each
            // event fires only for its own calls.
            if ((this.EBusinessSupplierListBySupplierTypeOperationCompleted == null)) {
                this.EBusinessSupplierListBySupplierTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEBusinessSupplierListBySupplierTypeOperationCompleted);
            }
            // The operation name must equal the blocking method's name for InvokeAsync to reuse
            // its SOAP attribute.
            this.InvokeAsync("EBusinessSupplierListBySupplierType", new object[] {
                        SupplierTypeID,
                        strDealerCode}, this.EBusinessSupplierListBySupplierTypeOperationCompleted, userState);
        }

        /// <summary>
        /// Converts the completion into EBusinessSupplierListBySupplierTypeCompletedEventArgs and
        /// raises the event.
        /// </summary>
        private void OnEBusinessSupplierListBySupplierTypeOperationCompleted(object arg) {
            if ((this.EBusinessSupplierListBySupplierTypeCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EBusinessSupplierListBySupplierTypeCompletedEvent?.Invoke(this, new EBusinessSupplierListBySupplierTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDataList(int supplierID, bool bWithDetails, int siteID, string strDealerCode) {
            // The four arguments mix int, bool and string. Their array order must follow
            // supplierID, bWithDetails, siteID, strDealerCode.
            object[] results = this.Invoke("SaleDataList", new object[] {
                        supplierID,
                        bWithDetails,
                        siteID,
                        strDealerCode});
            // A nil reply element gives null here.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaleDataListAsync(int supplierID, bool bWithDetails, int siteID, string strDealerCode) {
            // Adds a null userState and forwards the call.
            this.SaleDataListAsync(supplierID, bWithDetails, siteID, strDealerCode, null);
        }

        /// <remarks/>
        public void SaleDataListAsync(int supplierID, bool bWithDetails, int siteID, string strDealerCode, object userState) {
            // Lazily created, then shared by later SaleDataList calls on this instance.
            if ((this.SaleDataListOperationCompleted == null)) {
                this.SaleDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDataListOperationCompleted);
            }
            // Mirrors the synchronous argument order, because InvokeAsync serializes the arguments
            // by position against that signature.
            this.InvokeAsync("SaleDataList", new object[] {
                        supplierID,
                        bWithDetails,
                        siteID,
                        strDealerCode}, this.SaleDataListOperationCompleted, userState);
        }

        /// <summary>
        /// Delivers the SaleDataList outcome through typed arguments when a handler is attached.
        /// </summary>
        private void OnSaleDataListOperationCompleted(object arg) {
            if ((this.SaleDataListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDataListCompletedEvent?.Invoke(this, new SaleDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataListForSeletedInvoices", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDataListForSeletedInvoices(string strInvoiceIDs, string strDealerCode) {
            // strInvoiceIDs is sent as one string, exactly as given. How its contents are split is
            // left to the service.
            object[] results = this.Invoke("SaleDataListForSeletedInvoices", new object[] {
                        strInvoiceIDs,
                        strDealerCode});
            // Returns the reply's DataSet, or null for a nil element.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaleDataListForSeletedInvoicesAsync(string strInvoiceIDs, string strDealerCode) {
            // Forwards with a null userState.
            this.SaleDataListForSeletedInvoicesAsync(strInvoiceIDs, strDealerCode, null);
        }

        /// <remarks/>
        public void SaleDataListForSeletedInvoicesAsync(string strInvoiceIDs, string strDealerCode, object userState) {
            // Created on the first asynchronous call and kept for later ones.
            if ((this.SaleDataListForSeletedInvoicesOperationCompleted == null)) {
                this.SaleDataListForSeletedInvoicesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDataListForSeletedInvoicesOperationCompleted);
            }
            // The operation name is spelled exactly as in the blocking method name, so InvokeAsync
            // finds its SOAP mapping.
            this.InvokeAsync("SaleDataListForSeletedInvoices", new object[] {
                        strInvoiceIDs,
                        strDealerCode}, this.SaleDataListForSeletedInvoicesOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SaleDataListForSeletedInvoicesCompleted with the result, error, cancellation and
        /// user state of the finished call.
        /// </summary>
        private void OnSaleDataListForSeletedInvoicesOperationCompleted(object arg) {
            if ((this.SaleDataListForSeletedInvoicesCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDataListForSeletedInvoicesCompletedEvent?.Invoke(this, new SaleDataListForSeletedInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDataSearch(System.DateTime dtStartDate, System.DateTime dtEndDate, bool bExported, int supplierID, bool bWithDetails, int siteID, string strDealerCode) {
            // Seven arguments, including two DateTime and two bool values. Swapping same-typed
            // neighbours, such as bExported and bWithDetails, would compile but send each value
            // under the wrong element.
            object[] results = this.Invoke("SaleDataSearch", new object[] {
                        dtStartDate,
                        dtEndDate,
                        bExported,
                        supplierID,
                        bWithDetails,
                        siteID,
                        strDealerCode});
            // Returns the first reply element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void SaleDataSearchAsync(System.DateTime dtStartDate, System.DateTime dtEndDate, bool bExported, int supplierID, bool bWithDetails, int siteID, string strDealerCode) {
            // Forwards all seven arguments plus a null userState.
            this.SaleDataSearchAsync(dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode, null);
        }

        /// <remarks/>
        public void SaleDataSearchAsync(System.DateTime dtStartDate, System.DateTime dtEndDate, bool bExported, int supplierID, bool bWithDetails, int siteID, string strDealerCode, object userState) {
            // The SaleDataSearch callback is built once and cached on the instance.
            if ((this.SaleDataSearchOperationCompleted == null)) {
                this.SaleDataSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDataSearchOperationCompleted);
            }
            // Both date arguments are written as XML dateTime values, so their Kind decides
            // whether an offset appears.
            this.InvokeAsync("SaleDataSearch", new object[] {
                        dtStartDate,
                        dtEndDate,
                        bExported,
                        supplierID,
                        bWithDetails,
                        siteID,
                        strDealerCode}, this.SaleDataSearchOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards the finished search to SaleDataSearchCompleted subscribers, or drops it when
        /// there are none.
        /// </summary>
        private void OnSaleDataSearchOperationCompleted(object arg) {
            if ((this.SaleDataSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDataSearchCompletedEvent?.Invoke(this, new SaleDataSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListMarketing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryListMarketing(string strDealerCode) {
            // A blocking call with the dealer code as its only argument. It holds the calling
            // thread until the service replies or Invoke throws.
            object[] results = this.Invoke("ProductCategoryListMarketing", new object[] {
                        strDealerCode});
            // Returns the reply's DataSet, or null when the return element is nil.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
