/*
 * Calls operations of a remote SOAP web service through this client class and returns their
 * results as byte arrays, DataSets or integers. Each operation has a blocking method and an
 * event-based asynchronous pair. The blocking method packs its arguments, in declared order, into
 * an object array and passes it to Invoke with the operation name, then casts element zero of the
 * reply back to its return type. The asynchronous method builds the same array and hands it to
 * InvokeAsync together with a callback that is created once per operation. That callback later
 * rewraps the outcome into typed event arguments and raises the operation's Completed event, but
 * only if a handler is subscribed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts the dealer-return trackable-range request without blocking the caller; the result
        /// comes back only through the ListDealerReturnItemWithTrackableRangeByteCompleted event,
        /// and userState is handed back unchanged so the handler can tell overlapping calls apart.
        /// </summary>
        public void ListDealerReturnItemWithTrackableRangeByteAsync(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode, object userState) {
            // The callback delegate is built on first use and kept in the field, so every later
            // call of this operation reuses one delegate instead of allocating a new one.
            if ((this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted == null)) {
                // The delegate points at the private completion handler, which is what turns the
                // framework's untyped completion argument into this operation's typed event.
                this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnItemWithTrackableRangeByteOperationCompleted);
            }
            // The operation name must match this operation's method name so the proxy can find its
            // SOAP metadata, and the seven values must stay in the declared parameter order
            // because the serializer maps array positions to parameters.
            this.InvokeAsync("ListDealerReturnItemWithTrackableRangeByte", new object[] {
                        DealerID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode}, this.ListDealerReturnItemWithTrackableRangeByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// InvokeAsync calls this once the reply or a failure is in, on the synchronization context
        /// captured when the call began, so a UI caller receives the event on its own thread.
        /// </summary>
        private void OnListDealerReturnItemWithTrackableRangeByteOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped silently, including any Error, so a caller
            // that starts the call before attaching a handler never learns the result.
            if ((this.ListDealerReturnItemWithTrackableRangeByteCompleted != null)) {
                // The framework always passes an InvokeCompletedEventArgs here, so this cast only
                // recovers the concrete type from the object parameter.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied as they are into the typed
                // arguments, which is where a handler reads the returned data or the exception.
                this.ListDealerReturnItemWithTrackableRangeByteCompleted(this, new ListDealerReturnItemWithTrackableRangeByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document/literal wrapped binding: the two arguments travel as child elements of one
        /// request element named after the operation, and the attribute's first value is sent as
        /// the SOAPAction header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnByteWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaveDealerReturnByteWithTransaction([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] byt, string strDealerCode) {
            // The byte array is written as a base64Binary element, as the parameter attribute
            // demands; the call blocks until the reply arrives and throws if the service answers
            // with a SOAP fault or the transport fails.
            object[] results = this.Invoke("SaveDealerReturnByteWithTransaction", new object[] {
                        byt,
                        strDealerCode});
            // Element zero holds the decoded return value; a null there passes through the array
            // cast unchanged rather than throwing.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes a null userState, which suits callers that never run
        /// two of these saves at once.
        /// </summary>
        public void SaveDealerReturnByteWithTransactionAsync(byte[] byt, string strDealerCode) {
            this.SaveDealerReturnByteWithTransactionAsync(byt, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of SaveDealerReturnByteWithTransaction; the returned bytes reach the
        /// caller only through the SaveDealerReturnByteWithTransactionCompleted event.
        /// </summary>
        public void SaveDealerReturnByteWithTransactionAsync(byte[] byt, string strDealerCode, object userState) {
            // Same lazy, cached delegate pattern as the other operations; the field is shared by
            // every asynchronous call of this operation on this instance.
            if ((this.SaveDealerReturnByteWithTransactionOperationCompleted == null)) {
                this.SaveDealerReturnByteWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveDealerReturnByteWithTransactionOperationCompleted);
            }
            // Argument order matches the blocking method exactly, so both paths produce the same
            // request message.
            this.InvokeAsync("SaveDealerReturnByteWithTransaction", new object[] {
                        byt,
                        strDealerCode}, this.SaveDealerReturnByteWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the save; a failed call arrives here with Error set rather than
        /// as a thrown exception.
        /// </summary>
        private void OnSaveDealerReturnByteWithTransactionOperationCompleted(object arg) {
            if ((this.SaveDealerReturnByteWithTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler receives the decoded byte array inside the typed arguments together
                // with the caller's userState.
                this.SaveDealerReturnByteWithTransactionCompleted(this, new SaveDealerReturnByteWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet and returns a DataSet; both are serialized as XML, so the service
        /// receives the caller's table contents rather than a live object.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallResultSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallResultSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges goes first and strDealerCode second, matching the wrapped request
            // element's child order.
            object[] results = this.Invoke("CallResultSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is deserialized into a new DataSet; the dsChanges instance passed in is
            // not updated in place by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the full asynchronous overload below.
        /// </summary>
        public void CallResultSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.CallResultSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts CallResultSave without blocking; the returned DataSet arrives through
        /// CallResultSaveCompleted.
        /// </summary>
        public void CallResultSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Delegate created on first asynchronous use and reused by later calls on this
            // instance.
            if ((this.CallResultSaveOperationCompleted == null)) {
                this.CallResultSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallResultSaveOperationCompleted);
            }
            // Same two-element array, in the same order, as the blocking CallResultSave.
            this.InvokeAsync("CallResultSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CallResultSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the framework's completion argument into CallResultSaveCompletedEventArgs and
        /// raises the event only when something is listening.
        /// </summary>
        private void OnCallResultSaveOperationCompleted(object arg) {
            if ((this.CallResultSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallResultSaveCompleted(this, new CallResultSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Wrapped document/literal operation taking a DataSet of changes and returning a DataSet,
        /// like CallResultSave.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActivityTypeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ActivityTypeSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet and the dealer code are sent as two elements in this order.
            object[] results = this.Invoke("ActivityTypeSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Casts element zero of the reply, the deserialized DataSet, to the declared return
            // type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Overload without userState; forwards null.
        /// </summary>
        public void ActivityTypeSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ActivityTypeSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ActivityTypeSave in the background; completion is reported through
        /// ActivityTypeSaveCompleted.
        /// </summary>
        public void ActivityTypeSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback for this operation is created once and cached in its own field.
            if ((this.ActivityTypeSaveOperationCompleted == null)) {
                this.ActivityTypeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActivityTypeSaveOperationCompleted);
            }
            // Argument order matches the synchronous ActivityTypeSave.
            this.InvokeAsync("ActivityTypeSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ActivityTypeSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ActivityTypeSaveCompleted with the result, error, cancellation flag and userState
        /// from the framework.
        /// </summary>
        private void OnActivityTypeSaveOperationCompleted(object arg) {
            if ((this.ActivityTypeSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActivityTypeSaveCompleted(this, new ActivityTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lookup operation keyed by one integer identifier plus the dealer code; the reply is a
        /// DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActivityTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ActivityTypeList(int iActivityTypeID, string strDealerCode) {
            // The integer is serialized as an xs:int element followed by the dealer code string.
            object[] results = this.Invoke("ActivityTypeList", new object[] {
                        iActivityTypeID,
                        strDealerCode});
            // The deserialized DataSet is element zero of the results array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the userState overload with null.
        /// </summary>
        public void ActivityTypeListAsync(int iActivityTypeID, string strDealerCode) {
            this.ActivityTypeListAsync(iActivityTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ActivityTypeList without blocking; rows arrive through ActivityTypeListCompleted.
        /// </summary>
        public void ActivityTypeListAsync(int iActivityTypeID, string strDealerCode, object userState) {
            // Lazily builds the delegate once and reuses it for later list requests.
            if ((this.ActivityTypeListOperationCompleted == null)) {
                this.ActivityTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActivityTypeListOperationCompleted);
            }
            // The two values keep the same order as the blocking call.
            this.InvokeAsync("ActivityTypeList", new object[] {
                        iActivityTypeID,
                        strDealerCode}, this.ActivityTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome in ActivityTypeListCompletedEventArgs and raises the event when a
        /// handler is attached.
        /// </summary>
        private void OnActivityTypeListOperationCompleted(object arg) {
            if ((this.ActivityTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActivityTypeListCompleted(this, new ActivityTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This overload has no MessageName, so its proxy name is the C# name TaskList, while on
        /// the wire the request element is TaskList01, the response TaskList01Response and the
        /// return element TaskList01Result, keeping it distinct from the other TaskList overload.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskList01", RequestElementName="TaskList01", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TaskList01Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TaskList01Result")]
        public System.Data.DataSet TaskList(int AudienceID, int Status, string strDealerCode) {
            // Invoke locates this overload by the plain name TaskList; changing that string would
            // send the wrong message or fail the lookup.
            object[] results = this.Invoke("TaskList", new object[] {
                        AudienceID,
                        Status,
                        strDealerCode});
            // Returns the DataSet found in element zero of the decoded TaskList01Response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState form of the three-argument asynchronous task list request.
        /// </summary>
        public void TaskListAsync(int AudienceID, int Status, string strDealerCode) {
            this.TaskListAsync(AudienceID, Status, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of the three-argument TaskList; results arrive through
        /// TaskListCompleted.
        /// </summary>
        public void TaskListAsync(int AudienceID, int Status, string strDealerCode, object userState) {
            // Delegate cached after its first use, as for every operation here.
            if ((this.TaskListOperationCompleted == null)) {
                this.TaskListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTaskListOperationCompleted);
            }
            // Operation name and argument order match the blocking three-argument overload, so
            // both send a TaskList01 request.
            this.InvokeAsync("TaskList", new object[] {
                        AudienceID,
                        Status,
                        strDealerCode}, this.TaskListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TaskListCompleted for the three-argument overload only; the date-range overload
        /// reports through TaskList1Completed.
        /// </summary>
        private void OnTaskListOperationCompleted(object arg) {
            if ((this.TaskListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TaskListCompleted(this, new TaskListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Second TaskList overload: MessageName TaskList1 gives it a distinct proxy name, and
        /// RequestElementName TaskList02 gives it a distinct wire element, so both overloads can
        /// coexist.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskList02", RequestElementName="TaskList02", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TaskList02Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TaskList02Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="TaskList1")]
        public System.Data.DataSet TaskList(int AudienceID, int Status, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            // Invoke must use TaskList1, the MessageName, not the C# name; the two DateTime values
            // are sent as xs:dateTime elements between Status and the dealer code.
            object[] results = this.Invoke("TaskList1", new object[] {
                        AudienceID,
                        Status,
                        DateFrom,
                        DateTo,
                        strDealerCode});
            // Element zero of the TaskList02Response holds the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The asynchronous pair is named after the message name TaskList1, since C# overloading
        /// cannot separate the two event-based call forms.
        /// </summary>
        public void TaskList1Async(int AudienceID, int Status, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            this.TaskList1Async(AudienceID, Status, DateFrom, DateTo, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the date-range task list in the background; completion goes to
        /// TaskList1Completed.
        /// </summary>
        public void TaskList1Async(int AudienceID, int Status, System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode, object userState) {
            // This overload keeps its own cached delegate, separate from the three-argument
            // TaskList.
            if ((this.TaskList1OperationCompleted == null)) {
                this.TaskList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTaskList1OperationCompleted);
            }
            // Five values in declared order, for example AudienceID, Status, DateFrom, DateTo and
            // then the dealer code; swapping DateFrom and DateTo compiles but sends a reversed
            // range.
            this.InvokeAsync("TaskList1", new object[] {
                        AudienceID,
                        Status,
                        DateFrom,
                        DateTo,
                        strDealerCode}, this.TaskList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the date-range overload, producing TaskList1CompletedEventArgs.
        /// </summary>
        private void OnTaskList1OperationCompleted(object arg) {
            if ((this.TaskList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TaskList1Completed(this, new TaskList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// First TaskUpdate overload, sent as the TaskUpdate01 element; it returns an integer read
        /// from TaskUpdate01Result.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate01", RequestElementName="TaskUpdate01", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TaskUpdate01Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TaskUpdate01Result")]
        public int TaskUpdate(int Status, int TaskID, string strDealerCode) {
            // Status comes before TaskID here; both are ints, so passing them the other way round
            // compiles and sends the wrong values.
            object[] results = this.Invoke("TaskUpdate", new object[] {
                        Status,
                        TaskID,
                        strDealerCode});
            // Unboxes element zero to int; the reply deserializer has already produced an int
            // because of the declared return type.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the userState overload with null.
        /// </summary>
        public void TaskUpdateAsync(int Status, int TaskID, string strDealerCode) {
            this.TaskUpdateAsync(Status, TaskID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the three-argument TaskUpdate in the background; its integer result arrives
        /// through TaskUpdateCompleted.
        /// </summary>
        public void TaskUpdateAsync(int Status, int TaskID, string strDealerCode, object userState) {
            // Delegate built on first use and kept for later updates.
            if ((this.TaskUpdateOperationCompleted == null)) {
                this.TaskUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTaskUpdateOperationCompleted);
            }
            // Uses the plain name TaskUpdate, matching the overload that has no MessageName.
            this.InvokeAsync("TaskUpdate", new object[] {
                        Status,
                        TaskID,
                        strDealerCode}, this.TaskUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TaskUpdateCompleted with the framework's outcome when a handler is subscribed.
        /// </summary>
        private void OnTaskUpdateOperationCompleted(object arg) {
            if ((this.TaskUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TaskUpdateCompleted(this, new TaskUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Second TaskUpdate overload: MessageName TaskUpdate1 for the proxy and TaskUpdate02 as
        /// the request element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate02", RequestElementName="TaskUpdate02", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TaskUpdate02Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TaskUpdate02Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="TaskUpdate1")]
        public int TaskUpdate(int Status, int TaskID, int CallID, int AssignedEmployeeID, string strDealerCode) {
            // Four ints then the dealer code, for example Status, TaskID, CallID and
            // AssignedEmployeeID; all four share one type, so the compiler cannot catch a
            // reordering.
            object[] results = this.Invoke("TaskUpdate1", new object[] {
                        Status,
                        TaskID,
                        CallID,
                        AssignedEmployeeID,
                        strDealerCode});
            // Unboxes the integer returned in TaskUpdate02Result.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Null userState form of TaskUpdate1Async.
        /// </summary>
        public void TaskUpdate1Async(int Status, int TaskID, int CallID, int AssignedEmployeeID, string strDealerCode) {
            this.TaskUpdate1Async(Status, TaskID, CallID, AssignedEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form named after MessageName TaskUpdate1; completion goes to
        /// TaskUpdate1Completed.
        /// </summary>
        public void TaskUpdate1Async(int Status, int TaskID, int CallID, int AssignedEmployeeID, string strDealerCode, object userState) {
            // This operation's delegate is cached separately from the other TaskUpdate variants.
            if ((this.TaskUpdate1OperationCompleted == null)) {
                this.TaskUpdate1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTaskUpdate1OperationCompleted);
            }
            // Name and order must match the blocking TaskUpdate1 overload.
            this.InvokeAsync("TaskUpdate1", new object[] {
                        Status,
                        TaskID,
                        CallID,
                        AssignedEmployeeID,
                        strDealerCode}, this.TaskUpdate1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Produces TaskUpdate1CompletedEventArgs for the four-ID overload.
        /// </summary>
        private void OnTaskUpdate1OperationCompleted(object arg) {
            if ((this.TaskUpdate1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TaskUpdate1Completed(this, new TaskUpdate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Third TaskUpdate overload: MessageName TaskUpdate2, request element TaskUpdate03, with a
        /// DateTime RemindLater in place of the extra IDs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate03", RequestElementName="TaskUpdate03", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TaskUpdate03Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TaskUpdate03Result")]
        [System.Web.Services.WebMethodAttribute(MessageName="TaskUpdate2")]
        public int TaskUpdate(int Status, int TaskID, System.DateTime RemindLater, string strDealerCode) {
            // Invoke uses TaskUpdate2; RemindLater is written as an xs:dateTime element after
            // TaskID.
            object[] results = this.Invoke("TaskUpdate2", new object[] {
                        Status,
                        TaskID,
                        RemindLater,
                        strDealerCode});
            // Unboxes the integer from TaskUpdate03Result.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards to TaskUpdate2Async with a null userState.
        /// </summary>
        public void TaskUpdate2Async(int Status, int TaskID, System.DateTime RemindLater, string strDealerCode) {
            this.TaskUpdate2Async(Status, TaskID, RemindLater, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of the reminder update; the result is delivered through
        /// TaskUpdate2Completed.
        /// </summary>
        public void TaskUpdate2Async(int Status, int TaskID, System.DateTime RemindLater, string strDealerCode, object userState) {
            // Lazily created delegate for this variant only.
            if ((this.TaskUpdate2OperationCompleted == null)) {
                this.TaskUpdate2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnTaskUpdate2OperationCompleted);
            }
            // Argument order matches the blocking TaskUpdate2 overload.
            this.InvokeAsync("TaskUpdate2", new object[] {
                        Status,
                        TaskID,
                        RemindLater,
                        strDealerCode}, this.TaskUpdate2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TaskUpdate2Completed when a handler is attached.
        /// </summary>
        private void OnTaskUpdate2OperationCompleted(object arg) {
            if ((this.TaskUpdate2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TaskUpdate2Completed(this, new TaskUpdate2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches a DataSet for one JobID together with the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestJobList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeRequestJobList(int JobID, string strDealerCode) {
            // JobID is sent first, then the dealer code.
            object[] results = this.Invoke("StockTakeRequestJobList", new object[] {
                        JobID,
                        strDealerCode});
            // Returns the DataSet deserialized from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void StockTakeRequestJobListAsync(int JobID, string strDealerCode) {
            this.StockTakeRequestJobListAsync(JobID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts StockTakeRequestJobList in the background; rows arrive through
        /// StockTakeRequestJobListCompleted.
        /// </summary>
        public void StockTakeRequestJobListAsync(int JobID, string strDealerCode, object userState) {
            // Delegate cached on first use.
            if ((this.StockTakeRequestJobListOperationCompleted == null)) {
                this.StockTakeRequestJobListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeRequestJobListOperationCompleted);
            }
            // Same order as the blocking call.
            this.InvokeAsync("StockTakeRequestJobList", new object[] {
                        JobID,
                        strDealerCode}, this.StockTakeRequestJobListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome into StockTakeRequestJobListCompletedEventArgs.
        /// </summary>
        private void OnStockTakeRequestJobListOperationCompleted(object arg) {
            if ((this.StockTakeRequestJobListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTakeRequestJobListCompleted(this, new StockTakeRequestJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes two integer identifiers plus the dealer code and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeNotifications", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeNotifications(int userId, int siteId, string strDealerCode) {
            // userId precedes siteId; both are ints, so a swapped call still compiles but queries
            // the wrong pair.
            object[] results = this.Invoke("StockTakeNotifications", new object[] {
                        userId,
                        siteId,
                        strDealerCode});
            // Element zero carries the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void StockTakeNotificationsAsync(int userId, int siteId, string strDealerCode) {
            this.StockTakeNotificationsAsync(userId, siteId, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form; completion goes to StockTakeNotificationsCompleted.
        /// </summary>
        public void StockTakeNotificationsAsync(int userId, int siteId, string strDealerCode, object userState) {
            // One delegate per instance, created lazily.
            if ((this.StockTakeNotificationsOperationCompleted == null)) {
                this.StockTakeNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeNotificationsOperationCompleted);
            }
            // Three values in the same order as the blocking method.
            this.InvokeAsync("StockTakeNotifications", new object[] {
                        userId,
                        siteId,
                        strDealerCode}, this.StockTakeNotificationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTakeNotificationsCompleted only if a handler is subscribed.
        /// </summary>
        private void OnStockTakeNotificationsOperationCompleted(object arg) {
            if ((this.StockTakeNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTakeNotificationsCompleted(this, new StockTakeNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lookup by one request identifier returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeRequestList(int StockTakeRequestID, string strDealerCode) {
            // The identifier and the dealer code are sent in that order.
            object[] results = this.Invoke("StockTakeRequestList", new object[] {
                        StockTakeRequestID,
                        strDealerCode});
            // Returns the deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void StockTakeRequestListAsync(int StockTakeRequestID, string strDealerCode) {
            this.StockTakeRequestListAsync(StockTakeRequestID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts StockTakeRequestList without blocking; completion goes to
        /// StockTakeRequestListCompleted.
        /// </summary>
        public void StockTakeRequestListAsync(int StockTakeRequestID, string strDealerCode, object userState) {
            // Delegate created once and reused.
            if ((this.StockTakeRequestListOperationCompleted == null)) {
                this.StockTakeRequestListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeRequestListOperationCompleted);
            }
            // Order matches the blocking call.
            this.InvokeAsync("StockTakeRequestList", new object[] {
                        StockTakeRequestID,
                        strDealerCode}, this.StockTakeRequestListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds StockTakeRequestListCompletedEventArgs from the framework's outcome.
        /// </summary>
        private void OnStockTakeRequestListOperationCompleted(object arg) {
            if ((this.StockTakeRequestListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTakeRequestListCompleted(this, new StockTakeRequestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends two DataSets, changes and job, and receives one DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeRequestSave(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode) {
            // dsChanges must come before dsJob; both have the same type, so exchanging them
            // compiles yet swaps their roles on the wire.
            object[] results = this.Invoke("StockTakeRequestSave", new object[] {
                        dsChanges,
                        dsJob,
                        strDealerCode});
            // The reply DataSet is a new object; neither input DataSet is modified by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void StockTakeRequestSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode) {
            this.StockTakeRequestSaveAsync(dsChanges, dsJob, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of StockTakeRequestSave; results arrive through
        /// StockTakeRequestSaveCompleted.
        /// </summary>
        public void StockTakeRequestSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode, object userState) {
            // Delegate built lazily and cached.
            if ((this.StockTakeRequestSaveOperationCompleted == null)) {
                this.StockTakeRequestSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeRequestSaveOperationCompleted);
            }
            // Same three-element order as the blocking method.
            this.InvokeAsync("StockTakeRequestSave", new object[] {
                        dsChanges,
                        dsJob,
                        strDealerCode}, this.StockTakeRequestSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTakeRequestSaveCompleted when a handler exists.
        /// </summary>
        private void OnStockTakeRequestSaveOperationCompleted(object arg) {
            if ((this.StockTakeRequestSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTakeRequestSaveCompleted(this, new StockTakeRequestSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Report operation with ten arguments: two ints, a flag, an int, a date range, three more
        /// flags and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContractRenewalProgressReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ContractRenewalProgressReport(int iNetworkID, int iChannelID, bool bBasedOnContractEndDate, int iDays, System.DateTime DateFrom, System.DateTime DateTo, bool bIncludeDealerConnection, bool bOnlyRenewalPending, bool bDetail, string strDealerCode) {
            // Position is all the serializer uses, so the adjacent bool arguments are easy to
            // exchange unnoticed; keep this order identical to the parameter list.
            object[] results = this.Invoke("ContractRenewalProgressReport", new object[] {
                        iNetworkID,
                        iChannelID,
                        bBasedOnContractEndDate,
                        iDays,
                        DateFrom,
                        DateTo,
                        bIncludeDealerConnection,
                        bOnlyRenewalPending,
                        bDetail,
                        strDealerCode});
            // Element zero holds the report DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Ten-argument convenience form that appends a null userState.
        /// </summary>
        public void ContractRenewalProgressReportAsync(int iNetworkID, int iChannelID, bool bBasedOnContractEndDate, int iDays, System.DateTime DateFrom, System.DateTime DateTo, bool bIncludeDealerConnection, bool bOnlyRenewalPending, bool bDetail, string strDealerCode) {
            this.ContractRenewalProgressReportAsync(iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the report in the background; the DataSet arrives through
        /// ContractRenewalProgressReportCompleted.
        /// </summary>
        public void ContractRenewalProgressReportAsync(int iNetworkID, int iChannelID, bool bBasedOnContractEndDate, int iDays, System.DateTime DateFrom, System.DateTime DateTo, bool bIncludeDealerConnection, bool bOnlyRenewalPending, bool bDetail, string strDealerCode, object userState) {
            // Lazily creates and caches this report's completion delegate.
            if ((this.ContractRenewalProgressReportOperationCompleted == null)) {
                this.ContractRenewalProgressReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnContractRenewalProgressReportOperationCompleted);
            }
            // The ten values are listed in the same order as in the blocking method, so both paths
            // send an identical request.
            this.InvokeAsync("ContractRenewalProgressReport", new object[] {
                        iNetworkID,
                        iChannelID,
                        bBasedOnContractEndDate,
                        iDays,
                        DateFrom,
                        DateTo,
                        bIncludeDealerConnection,
                        bOnlyRenewalPending,
                        bDetail,
                        strDealerCode}, this.ContractRenewalProgressReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome in ContractRenewalProgressReportCompletedEventArgs and raises the
        /// event if subscribed.
        /// </summary>
        private void OnContractRenewalProgressReportOperationCompleted(object arg) {
            if ((this.ContractRenewalProgressReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ContractRenewalProgressReportCompleted(this, new ContractRenewalProgressReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lookup by one integer category identifier plus the dealer code, returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreditCategoryList(int intCreditCategoryID, string strDealerCode) {
            // The identifier goes first, then the dealer code.
            object[] results = this.Invoke("CreditCategoryList", new object[] {
                        intCreditCategoryID,
                        strDealerCode});
            // Returns the deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void CreditCategoryListAsync(int intCreditCategoryID, string strDealerCode) {
            this.CreditCategoryListAsync(intCreditCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form; rows arrive through CreditCategoryListCompleted.
        /// </summary>
        public void CreditCategoryListAsync(int intCreditCategoryID, string strDealerCode, object userState) {
            // Delegate cached after first creation.
            if ((this.CreditCategoryListOperationCompleted == null)) {
                this.CreditCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCategoryListOperationCompleted);
            }
            // Same order as the blocking method.
            this.InvokeAsync("CreditCategoryList", new object[] {
                        intCreditCategoryID,
                        strDealerCode}, this.CreditCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CreditCategoryListCompleted when a handler is attached.
        /// </summary>
        private void OnCreditCategoryListOperationCompleted(object arg) {
            if ((this.CreditCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CreditCategoryListCompleted(this, new CreditCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Search taking a product name text, three integer filters and the dealer code, returning
        /// a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteLevelStockSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSiteLevelStockSearch(string strProductName, int intProductDepartmentID, int intProductCategoryID, int intSiteID, string strDealerCode) {
            // Five values in declared order: the name, the department, category and site integers,
            // then the dealer code; the three ints can be swapped without a compile error.
            object[] results = this.Invoke("ProductSiteLevelStockSearch", new object[] {
                        strProductName,
                        intProductDepartmentID,
                        intProductCategoryID,
                        intSiteID,
                        strDealerCode});
            // Element zero of the reply holds the search result DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Asynchronous search that forwards its five arguments with a null userState to the
        /// overload taking a userState.
        /// </summary>
        public void ProductSiteLevelStockSearchAsync(string strProductName, int intProductDepartmentID, int intProductCategoryID, int intSiteID, string strDealerCode) {
            this.ProductSiteLevelStockSearchAsync(strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode, null);
        }
    }
}
