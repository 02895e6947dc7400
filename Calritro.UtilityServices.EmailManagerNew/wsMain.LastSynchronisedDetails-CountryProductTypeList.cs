#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LastSynchronisedDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LastSynchronisedDetails(int iSynchronisedType, string strDealerCode) {
            // Invoke serializes the two values as child elements of the wrapped request, in the
            // order given here, which must match the method's parameter order. It blocks until the
            // reply arrives and throws if the service answers with a SOAP fault or the transport
            // fails.
            object[] results = this.Invoke("LastSynchronisedDetails", new object[] {
                        iSynchronisedType,
                        strDealerCode});
            // results[0] holds the operation's return value. Casting a null reference to DataSet
            // succeeds, so an empty reply reaches the caller as null rather than as an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LastSynchronisedDetailsAsync(int iSynchronisedType, string strDealerCode) {
            // Passing null as userState means the completion event carries no caller token. A
            // caller that starts several of these calls at once cannot then tell the replies apart
            // through UserState.
            this.LastSynchronisedDetailsAsync(iSynchronisedType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LastSynchronisedDetailsAsync(int iSynchronisedType, string strDealerCode, object userState) {
            // The callback is built on first use and kept in the field, so later async calls on
            // the same proxy instance reuse one delegate instead of allocating a new one each
            // time.
            if ((this.LastSynchronisedDetailsOperationCompleted == null)) {
                this.LastSynchronisedDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLastSynchronisedDetailsOperationCompleted);
            }
            // InvokeAsync returns at once. When the response or an error arrives, the stored
            // callback is posted through the synchronization context captured when the call
            // started, so a call started on a UI thread completes back on that thread.
            this.InvokeAsync("LastSynchronisedDetails", new object[] {
                        iSynchronisedType,
                        strDealerCode}, this.LastSynchronisedDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the call ends. arg is the InvokeCompletedEventArgs built by the base class,
        /// carrying the results array, any error, the cancelled flag and the userState.
        /// </summary>
        private void OnLastSynchronisedDetailsOperationCompleted(object arg) {
            // With no subscriber the completion is dropped without a trace, including any error. A
            // caller must subscribe to the event before starting the async call to learn its
            // outcome.
            if ((this.LastSynchronisedDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Re-wraps the untyped results in the operation-specific args type, so subscribers
                // read the reply through that type instead of casting the results array. Error,
                // Cancelled and UserState pass through unchanged.
                this.LastSynchronisedDetailsCompleted(this, new LastSynchronisedDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SynchronisedList(int iSynchronisingID, string strDealerCode) {
            // Same request shape as LastSynchronisedDetails, an int followed by the dealer code,
            // but the int goes out as iSynchronisingID. The wrapped element names come from the
            // parameter names, so renaming a parameter changes what the server receives.
            object[] results = this.Invoke("SynchronisedList", new object[] {
                        iSynchronisingID,
                        strDealerCode});
            // The cast does not check the reply's content. Any tables the server returns arrive
            // inside this DataSet as they are.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisedListAsync(int iSynchronisingID, string strDealerCode) {
            // Convenience overload that only adds the null userState. Any change to how arguments
            // are sent belongs in the three-argument overload below.
            this.SynchronisedListAsync(iSynchronisingID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SynchronisedListAsync(int iSynchronisingID, string strDealerCode, object userState) {
            // Each operation has its own callback field and handler, so completions of
            // SynchronisedList never reach another operation's event.
            if ((this.SynchronisedListOperationCompleted == null)) {
                this.SynchronisedListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisedListOperationCompleted);
            }
            // userState travels with the call and comes back unchanged in the completion args.
            // This lets one handler match replies to requests when several are pending.
            this.InvokeAsync("SynchronisedList", new object[] {
                        iSynchronisingID,
                        strDealerCode}, this.SynchronisedListOperationCompleted, userState);
        }
        
        private void OnSynchronisedListOperationCompleted(object arg) {
            if ((this.SynchronisedListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the SynchronisedList reply through
                // SynchronisedListCompletedEventArgs. If Error is set, the reply should not be
                // read.
                this.SynchronisedListCompleted(this, new SynchronisedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleListForDate", RequestElementName="ProductDownLoadScheduleListForDate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductDownLoadScheduleListForDateResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductDownLoadScheduleListForDateResult")]
        public System.Data.DataSet ProductDownLoadScheduleList(System.DateTime ScheduleDateTime, string strDealerCode) {
            // The DateTime overload keeps the plain method name as its message name, so
            // "ProductDownLoadScheduleList" here selects it. The SOAP action and the wrapper
            // elements (ProductDownLoadScheduleListForDate and its Response) come from the
            // attribute above, and the int overload below uses a different message name so the two
            // do not clash.
            object[] results = this.Invoke("ProductDownLoadScheduleList", new object[] {
                        ScheduleDateTime,
                        strDealerCode});
            // The reply element is read as ProductDownLoadScheduleListForDateResult, as set by the
            // return attribute, and its content is cast like the other list results.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleListAsync(System.DateTime ScheduleDateTime, string strDealerCode) {
            // Calls the three-argument overload of the same DateTime variant. Overload resolution
            // picks it because the first argument is a DateTime.
            this.ProductDownLoadScheduleListAsync(ScheduleDateTime, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleListAsync(System.DateTime ScheduleDateTime, string strDealerCode, object userState) {
            if ((this.ProductDownLoadScheduleListOperationCompleted == null)) {
                this.ProductDownLoadScheduleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductDownLoadScheduleListOperationCompleted);
            }
            // ScheduleDateTime is sent as an xsd:dateTime whose offset depends on its Kind: a Utc
            // value is marked as UTC, a Local value carries the machine's offset, and an
            // Unspecified value carries none. Callers should therefore pass a value of a
            // consistent Kind.
            this.InvokeAsync("ProductDownLoadScheduleList", new object[] {
                        ScheduleDateTime,
                        strDealerCode}, this.ProductDownLoadScheduleListOperationCompleted, userState);
        }
        
        private void OnProductDownLoadScheduleListOperationCompleted(object arg) {
            if ((this.ProductDownLoadScheduleListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event that belongs only to the DateTime overload. Calls made through
                // the int overload report on ProductDownLoadScheduleList1Completed instead.
                this.ProductDownLoadScheduleListCompleted(this, new ProductDownLoadScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductDownLoadScheduleList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleList", RequestElementName="ProductDownLoadScheduleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductDownLoadScheduleListResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductDownLoadScheduleListResult")]
        public System.Data.DataSet ProductDownLoadScheduleList(int iProductDownLoadScheduleID, string strDealerCode) {
            // The string must equal the MessageName on this overload's WebMethodAttribute, because
            // the plain name already belongs to the DateTime overload.
            object[] results = this.Invoke("ProductDownLoadScheduleList1", new object[] {
                        iProductDownLoadScheduleID,
                        strDealerCode});
            // For example, ProductDownLoadScheduleList(7, code) sends 7 as
            // iProductDownLoadScheduleID inside a ProductDownLoadScheduleList request element. The
            // DateTime overload sends its values inside ProductDownLoadScheduleListForDate.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleList1Async(int iProductDownLoadScheduleID, string strDealerCode) {
            // The 1 suffix keeps these async members, their callback field and their Completed
            // event separate from the DateTime overload's. Subscribing to
            // ProductDownLoadScheduleListCompleted does not observe these calls.
            this.ProductDownLoadScheduleList1Async(iProductDownLoadScheduleID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleList1Async(int iProductDownLoadScheduleID, string strDealerCode, object userState) {
            if ((this.ProductDownLoadScheduleList1OperationCompleted == null)) {
                // This callback is distinct from the DateTime overload's, so both variants can be
                // in flight at once without their completions being mixed.
                this.ProductDownLoadScheduleList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductDownLoadScheduleList1OperationCompleted);
            }
            // Uses the same message name as the blocking overload above. Both strings must change
            // together if the message name ever changes.
            this.InvokeAsync("ProductDownLoadScheduleList1", new object[] {
                        iProductDownLoadScheduleID,
                        strDealerCode}, this.ProductDownLoadScheduleList1OperationCompleted, userState);
        }
        
        private void OnProductDownLoadScheduleList1OperationCompleted(object arg) {
            if ((this.ProductDownLoadScheduleList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply in ProductDownLoadScheduleList1CompletedEventArgs, the type
                // paired with the int overload.
                this.ProductDownLoadScheduleList1Completed(this, new ProductDownLoadScheduleList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductDownLoadScheduleSave(System.Data.DataSet DS, string strDealerCode) {
            // The DataSet is written into the request as XML through its own serializer, with
            // schema and rows. The server therefore receives a copy, not a reference to the
            // caller's object.
            object[] results = this.Invoke("ProductDownLoadScheduleSave", new object[] {
                        DS,
                        strDealerCode});
            // The returned DataSet is a new object read from the reply. The DS argument passed in
            // is not updated by this call, so callers that need the server's version must use the
            // return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleSaveAsync(System.Data.DataSet DS, string strDealerCode) {
            // Forwards with a null userState. The DataSet goes along unchanged and is only
            // serialized when InvokeAsync builds the request.
            this.ProductDownLoadScheduleSaveAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleSaveAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            // Created once per proxy instance, like every other operation callback in this class.
            if ((this.ProductDownLoadScheduleSaveOperationCompleted == null)) {
                this.ProductDownLoadScheduleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductDownLoadScheduleSaveOperationCompleted);
            }
            // Changes the caller makes to DS after this call returns may race with its
            // serialization for the request, so the DataSet should be left untouched until the
            // completion event fires.
            this.InvokeAsync("ProductDownLoadScheduleSave", new object[] {
                        DS,
                        strDealerCode}, this.ProductDownLoadScheduleSaveOperationCompleted, userState);
        }
        
        private void OnProductDownLoadScheduleSaveOperationCompleted(object arg) {
            if ((this.ProductDownLoadScheduleSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The saved result reaches subscribers through
                // ProductDownLoadScheduleSaveCompletedEventArgs once the server has replied.
                this.ProductDownLoadScheduleSaveCompleted(this, new ProductDownLoadScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductDownLoadScheduleSearch(int ProductDownLoadScheduleID, int EmpoyeeID, int DepartmentID, int categoryID, System.DateTime ScheduleDateFrom, System.DateTime ScheduleDateto, string ProductCodeORName, bool bDownLoadingCompleted, string strDealerCode) {
            // Sends nine values in the exact order of the signature. Several of them are ints, so
            // swapping two at a call site compiles but filters on the wrong fields; for example,
            // passing an employee id where DepartmentID is expected. The element name EmpoyeeID is
            // taken from the parameter as written, so renaming the parameter changes the request.
            object[] results = this.Invoke("ProductDownLoadScheduleSearch", new object[] {
                        ProductDownLoadScheduleID,
                        EmpoyeeID,
                        DepartmentID,
                        categoryID,
                        ScheduleDateFrom,
                        ScheduleDateto,
                        ProductCodeORName,
                        bDownLoadingCompleted,
                        strDealerCode});
            // Whatever rows matched the filters come back in this single DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleSearchAsync(int ProductDownLoadScheduleID, int EmpoyeeID, int DepartmentID, int categoryID, System.DateTime ScheduleDateFrom, System.DateTime ScheduleDateto, string ProductCodeORName, bool bDownLoadingCompleted, string strDealerCode) {
            // Passes all nine filters through in the same order and adds the null userState.
            this.ProductDownLoadScheduleSearchAsync(ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleSearchAsync(int ProductDownLoadScheduleID, int EmpoyeeID, int DepartmentID, int categoryID, System.DateTime ScheduleDateFrom, System.DateTime ScheduleDateto, string ProductCodeORName, bool bDownLoadingCompleted, string strDealerCode, object userState) {
            // Lazily creates the search callback on the first asynchronous search made through
            // this proxy.
            if ((this.ProductDownLoadScheduleSearchOperationCompleted == null)) {
                this.ProductDownLoadScheduleSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductDownLoadScheduleSearchOperationCompleted);
            }
            // The argument array repeats the blocking method's order, and both must stay in step
            // with the signature if a filter is added or moved.
            this.InvokeAsync("ProductDownLoadScheduleSearch", new object[] {
                        ProductDownLoadScheduleID,
                        EmpoyeeID,
                        DepartmentID,
                        categoryID,
                        ScheduleDateFrom,
                        ScheduleDateto,
                        ProductCodeORName,
                        bDownLoadingCompleted,
                        strDealerCode}, this.ProductDownLoadScheduleSearchOperationCompleted, userState);
        }
        
        private void OnProductDownLoadScheduleSearchOperationCompleted(object arg) {
            if ((this.ProductDownLoadScheduleSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the search result from
                // ProductDownLoadScheduleSearchCompletedEventArgs after checking Error and
                // Cancelled.
                this.ProductDownLoadScheduleSearchCompleted(this, new ProductDownLoadScheduleSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void ProductDownLoadScheduleDelete(int iProductDownLoadScheduleID, string strDealerCode) {
            // The operation returns nothing, so nothing is read from Invoke's result array.
            // Success is signalled only by the call returning without an exception.
            this.Invoke("ProductDownLoadScheduleDelete", new object[] {
                        iProductDownLoadScheduleID,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleDeleteAsync(int iProductDownLoadScheduleID, string strDealerCode) {
            // Same forwarding pattern as the other operations. The caller still learns the outcome
            // only through ProductDownLoadScheduleDeleteCompleted.
            this.ProductDownLoadScheduleDeleteAsync(iProductDownLoadScheduleID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductDownLoadScheduleDeleteAsync(int iProductDownLoadScheduleID, string strDealerCode, object userState) {
            if ((this.ProductDownLoadScheduleDeleteOperationCompleted == null)) {
                this.ProductDownLoadScheduleDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductDownLoadScheduleDeleteOperationCompleted);
            }
            // Starts the delete without waiting. A fault from the server arrives later as the
            // completion's Error rather than as an exception here.
            this.InvokeAsync("ProductDownLoadScheduleDelete", new object[] {
                        iProductDownLoadScheduleID,
                        strDealerCode}, this.ProductDownLoadScheduleDeleteOperationCompleted, userState);
        }
        
        private void OnProductDownLoadScheduleDeleteOperationCompleted(object arg) {
            if ((this.ProductDownLoadScheduleDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses the plain AsyncCompletedEventArgs and ignores invokeArgs.Results, because
                // there is no reply value to expose. Handlers learn the outcome only from Error
                // and Cancelled.
                this.ProductDownLoadScheduleDeleteCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisingSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SynchronisingSave(System.Data.DataSet DS, string strDealerCode) {
            // Posts the DataSet and dealer code. Like the other save calls, the server's reply is
            // returned as a separate DataSet.
            object[] results = this.Invoke("SynchronisingSave", new object[] {
                        DS,
                        strDealerCode});
            // Callers wanting the values the server assigned must read them from this returned
            // DataSet, since DS itself keeps its local state.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode) {
            // Forwards with a null userState to the overload that starts the call.
            this.SynchronisingSaveAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            if ((this.SynchronisingSaveOperationCompleted == null)) {
                this.SynchronisingSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisingSaveOperationCompleted);
            }
            // The DataSet is captured in the argument array and serialized when the request is
            // sent.
            this.InvokeAsync("SynchronisingSave", new object[] {
                        DS,
                        strDealerCode}, this.SynchronisingSaveOperationCompleted, userState);
        }
        
        private void OnSynchronisingSaveOperationCompleted(object arg) {
            if ((this.SynchronisingSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the SynchronisingSave reply through its own event args type.
                this.SynchronisingSaveCompleted(this, new SynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedSupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SynchronisedSupplierList(int iSupplierSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Sends three values in order. For example, SynchronisedSupplierList(5, 12, code)
            // sends iSupplierSynchronisingID=5, then iSynchronisingID=12, then the dealer code.
            // Both ids are ints, so the compiler cannot catch them being swapped.
            object[] results = this.Invoke("SynchronisedSupplierList", new object[] {
                        iSupplierSynchronisingID,
                        iSynchronisingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisedSupplierListAsync(int iSupplierSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Keeps the same three-argument order as the blocking call and adds the null
            // userState.
            this.SynchronisedSupplierListAsync(iSupplierSynchronisingID, iSynchronisingID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SynchronisedSupplierListAsync(int iSupplierSynchronisingID, int iSynchronisingID, string strDealerCode, object userState) {
            if ((this.SynchronisedSupplierListOperationCompleted == null)) {
                this.SynchronisedSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisedSupplierListOperationCompleted);
            }
            // Argument order here must match the blocking call above and the signature.
            this.InvokeAsync("SynchronisedSupplierList", new object[] {
                        iSupplierSynchronisingID,
                        iSynchronisingID,
                        strDealerCode}, this.SynchronisedSupplierListOperationCompleted, userState);
        }
        
        private void OnSynchronisedSupplierListOperationCompleted(object arg) {
            if ((this.SynchronisedSupplierListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SynchronisedSupplierListCompleted with the reply wrapped in its typed
                // args.
                this.SynchronisedSupplierListCompleted(this, new SynchronisedSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedConnectionDefinitionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SynchronisedConnectionDefinitionList(int iConnectionDefinitionSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Same two-id pattern as the supplier list: iConnectionDefinitionSynchronisingID comes
            // first and iSynchronisingID second, matching the element order the serializer derives
            // from the signature.
            object[] results = this.Invoke("SynchronisedConnectionDefinitionList", new object[] {
                        iConnectionDefinitionSynchronisingID,
                        iSynchronisingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisedConnectionDefinitionListAsync(int iConnectionDefinitionSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Forwards the two ids unchanged, in the same order, plus a null userState.
            this.SynchronisedConnectionDefinitionListAsync(iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SynchronisedConnectionDefinitionListAsync(int iConnectionDefinitionSynchronisingID, int iSynchronisingID, string strDealerCode, object userState) {
            if ((this.SynchronisedConnectionDefinitionListOperationCompleted == null)) {
                this.SynchronisedConnectionDefinitionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisedConnectionDefinitionListOperationCompleted);
            }
            // Starts the request with the operation's own callback, so the reply can only surface
            // on SynchronisedConnectionDefinitionListCompleted.
            this.InvokeAsync("SynchronisedConnectionDefinitionList", new object[] {
                        iConnectionDefinitionSynchronisingID,
                        iSynchronisingID,
                        strDealerCode}, this.SynchronisedConnectionDefinitionListOperationCompleted, userState);
        }
        
        private void OnSynchronisedConnectionDefinitionListOperationCompleted(object arg) {
            if ((this.SynchronisedConnectionDefinitionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the untyped results into the connection-definition args type unchanged.
                this.SynchronisedConnectionDefinitionListCompleted(this, new SynchronisedConnectionDefinitionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SynchronisedProductList(int iProductSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Third member of the two-id list family: iProductSynchronisingID is sent before
            // iSynchronisingID. Keep the two in this order at every call site.
            object[] results = this.Invoke("SynchronisedProductList", new object[] {
                        iProductSynchronisingID,
                        iSynchronisingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisedProductListAsync(int iProductSynchronisingID, int iSynchronisingID, string strDealerCode) {
            // Forwards to the overload that accepts a userState.
            this.SynchronisedProductListAsync(iProductSynchronisingID, iSynchronisingID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SynchronisedProductListAsync(int iProductSynchronisingID, int iSynchronisingID, string strDealerCode, object userState) {
            if ((this.SynchronisedProductListOperationCompleted == null)) {
                this.SynchronisedProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisedProductListOperationCompleted);
            }
            // The two ids and the dealer code travel in the same order as in the blocking call.
            this.InvokeAsync("SynchronisedProductList", new object[] {
                        iProductSynchronisingID,
                        iSynchronisingID,
                        strDealerCode}, this.SynchronisedProductListOperationCompleted, userState);
        }
        
        private void OnSynchronisedProductListOperationCompleted(object arg) {
            if ((this.SynchronisedProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SynchronisedProductListCompleted only when someone has subscribed.
                this.SynchronisedProductListCompleted(this, new SynchronisedProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSynchronisingSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierSynchronisingSave(System.Data.DataSet DS, string strDealerCode) {
            // Posts the supplier DataSet and returns the server's reply as a new DataSet. The
            // input object is not modified by the call.
            object[] results = this.Invoke("SupplierSynchronisingSave", new object[] {
                        DS,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode) {
            // Forwards with a null userState, so concurrent supplier saves cannot be told apart by
            // UserState.
            this.SupplierSynchronisingSaveAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            if ((this.SupplierSynchronisingSaveOperationCompleted == null)) {
                this.SupplierSynchronisingSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSynchronisingSaveOperationCompleted);
            }
            // Starts the supplier save without blocking. Its outcome arrives on
            // SupplierSynchronisingSaveCompleted.
            this.InvokeAsync("SupplierSynchronisingSave", new object[] {
                        DS,
                        strDealerCode}, this.SupplierSynchronisingSaveOperationCompleted, userState);
        }
        
        private void OnSupplierSynchronisingSaveOperationCompleted(object arg) {
            if ((this.SupplierSynchronisingSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the supplier save reply in its own typed args.
                this.SupplierSynchronisingSaveCompleted(this, new SupplierSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSynchronisingSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionSynchronisingSave(System.Data.DataSet DS, string strDealerCode) {
            // Same save pattern as the supplier and product variants: DataSet first, dealer code
            // second, reply cast from results[0].
            object[] results = this.Invoke("ConnectionDefinitionSynchronisingSave", new object[] {
                        DS,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.ConnectionDefinitionSynchronisingSaveAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            if ((this.ConnectionDefinitionSynchronisingSaveOperationCompleted == null)) {
                this.ConnectionDefinitionSynchronisingSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionSynchronisingSaveOperationCompleted);
            }
            // Uses the connection-definition save callback, so its completion is never confused
            // with the other save operations.
            this.InvokeAsync("ConnectionDefinitionSynchronisingSave", new object[] {
                        DS,
                        strDealerCode}, this.ConnectionDefinitionSynchronisingSaveOperationCompleted, userState);
        }
        
        private void OnConnectionDefinitionSynchronisingSaveOperationCompleted(object arg) {
            if ((this.ConnectionDefinitionSynchronisingSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the connection-definition save event with the reply, error, cancelled
                // flag and userState.
                this.ConnectionDefinitionSynchronisingSaveCompleted(this, new ConnectionDefinitionSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSynchronisingSave(System.Data.DataSet DS, string strDealerCode) {
            // Posts the product DataSet. The reply is a separate DataSet read back from the
            // response.
            object[] results = this.Invoke("ProductSynchronisingSave", new object[] {
                        DS,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode) {
            // Adds a null userState and defers to the overload below.
            this.ProductSynchronisingSaveAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSynchronisingSaveAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            if ((this.ProductSynchronisingSaveOperationCompleted == null)) {
                this.ProductSynchronisingSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronisingSaveOperationCompleted);
            }
            // Starts the product save asynchronously with its dedicated callback.
            this.InvokeAsync("ProductSynchronisingSave", new object[] {
                        DS,
                        strDealerCode}, this.ProductSynchronisingSaveOperationCompleted, userState);
        }
        
        private void OnProductSynchronisingSaveOperationCompleted(object arg) {
            if ((this.ProductSynchronisingSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the product save reply through
                // ProductSynchronisingSaveCompletedEventArgs.
                this.ProductSynchronisingSaveCompleted(this, new ProductSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DbVersion", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DbVersion(string strDealerCode, string strTableName) {
            // Unlike the other operations, the dealer code comes first and the table name second.
            // Both are strings, so swapping them at a call site compiles but sends each value
            // under the other's element.
            object[] results = this.Invoke("DbVersion", new object[] {
                        strDealerCode,
                        strTableName});
            // The reply DataSet is cast the same way as in the other operations, with null passing
            // through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DbVersionAsync(string strDealerCode, string strTableName) {
            // Keeps the dealer-code-first order when forwarding with a null userState.
            this.DbVersionAsync(strDealerCode, strTableName, null);
        }
        
        /// <remarks/>
        public void DbVersionAsync(string strDealerCode, string strTableName, object userState) {
            if ((this.DbVersionOperationCompleted == null)) {
                this.DbVersionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDbVersionOperationCompleted);
            }
            // Argument order must stay dealer code, then table name, to match the signature.
            this.InvokeAsync("DbVersion", new object[] {
                        strDealerCode,
                        strTableName}, this.DbVersionOperationCompleted, userState);
        }
        
        private void OnDbVersionOperationCompleted(object arg) {
            if ((this.DbVersionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DbVersionCompleted with the reply in its typed args.
                this.DbVersionCompleted(this, new DbVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountryProductTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CountryProductTypeList(string strDealerCode) {
            // The only single-argument operation here: the request carries just the dealer code,
            // and the array has one element.
            object[] results = this.Invoke("CountryProductTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CountryProductTypeListAsync(string strDealerCode) {
            // Forwards the dealer code with a null userState.
            this.CountryProductTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CountryProductTypeListAsync(string strDealerCode, object userState) {
            // The callback is created on the first asynchronous call and reused after that.
            if ((this.CountryProductTypeListOperationCompleted == null)) {
                this.CountryProductTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCountryProductTypeListOperationCompleted);
            }
            // Starts the call. The reply or any fault is reported later through
            // CountryProductTypeListCompleted.
            this.InvokeAsync("CountryProductTypeList", new object[] {
                        strDealerCode}, this.CountryProductTypeListOperationCompleted, userState);
        }
        
        private void OnCountryProductTypeListOperationCompleted(object arg) {
            if ((this.CountryProductTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply in CountryProductTypeListCompletedEventArgs. As with every
                // handler here, nothing is raised when no one has subscribed.
                this.CountryProductTypeListCompleted(this, new CountryProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
