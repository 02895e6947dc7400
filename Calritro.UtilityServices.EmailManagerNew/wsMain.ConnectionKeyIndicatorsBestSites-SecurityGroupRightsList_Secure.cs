/*
 * Wraps a set of remote SOAP operations as ordinary C# methods on a SoapHttpClientProtocol
 * subclass, so callers get back DataSets, a byte array or a bool rather than building XML messages
 * themselves. Each operation has a blocking method built on Invoke and two asynchronous overloads
 * built on InvokeAsync, where the shorter overload passes a null state object to the longer one.
 * The longer overload creates a SendOrPostCallback field on first use, and that callback later
 * hands the framework's InvokeCompletedEventArgs to a private completion method, which re-wraps it
 * for a per-operation Completed event. Every operation sends strDealerCode, and the _Secure
 * variants also send a SOAP header taken from the member named cCalritroAuthenticationValue.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// The action string and both namespaces must match the service description exactly. With
        /// Literal use and Wrapped style, the arguments travel inside one element named after the
        /// operation, each under its own parameter name. Renaming dtDateFor or any other parameter
        /// therefore changes the XML the server receives, even though C# callers would not notice.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestSites", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsBestSites(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Invoke uses this name to look up the SOAP metadata declared on the method, so the
            // string must stay equal to the method name. It serializes the array in signature
            // order and blocks the calling thread until the response arrives. A SOAP fault
            // surfaces as an exception here, not as a return value. For example, a date, channel
            // 3, employee 17 and dealer code "D1" go out as four elements in exactly that order.
            object[] results = this.Invoke("ConnectionKeyIndicatorsBestSites", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode});
            // The response comes back as an object array whose first slot holds the return
            // element, so a one-element array { ds } yields ds. If that slot is null, the caller
            // receives null rather than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestSitesAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // A null state object means the Completed event carries a null UserState, so
            // overlapping calls cannot be told apart through it. The base class also tracks
            // pending calls by their state object and treats null as one shared value. Callers
            // that start several requests at once should therefore use the five-argument overload
            // with a distinct state for each.
            this.ConnectionKeyIndicatorsBestSitesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestSitesAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode, object userState) {
            // The delegate is created only on the first asynchronous call and then stored, so
            // later calls on the same proxy instance reuse it instead of allocating a new one each
            // time.
            if ((this.ConnectionKeyIndicatorsBestSitesOperationCompleted == null)) {
                // Binds the delegate to the private completion method below, which turns the
                // untyped callback argument into typed event arguments.
                this.ConnectionKeyIndicatorsBestSitesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsBestSitesOperationCompleted);
            }
            // InvokeAsync returns as soon as the request starts. The callback runs later through
            // the synchronization context that was current when this method was called, so in a UI
            // application the Completed event is raised on the thread that started the request.
            // The arguments keep the same order as in the blocking method.
            this.InvokeAsync("ConnectionKeyIndicatorsBestSites", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsBestSitesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the argument posted back by InvokeAsync's machinery. It carries the raw result
        /// array, any exception, the cancellation flag and the caller's state object.
        /// </summary>
        private void OnConnectionKeyIndicatorsBestSitesOperationCompleted(object arg) {
            // With no subscriber, the outcome is dropped, including any Error, so an asynchronous
            // call made without a handler fails without any visible sign.
            if ((this.ConnectionKeyIndicatorsBestSitesCompleted != null)) {
                // The cast holds because InvokeAsync posts an InvokeCompletedEventArgs to this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is forwarded rather than thrown, so a failed call still reaches the
                // handler, which has to check Error before trusting Results.
                this.ConnectionKeyIndicatorsBestSitesCompleted(this, new ConnectionKeyIndicatorsBestSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestAccountManagement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsBestAccountManagement(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Sends the same four values in the same order as the sites operation, but under the
            // BestAccountManagement operation name and action.
            object[] results = this.Invoke("ConnectionKeyIndicatorsBestAccountManagement", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode});
            // Only slot zero is read because this operation declares no out or ref parameters that
            // would fill later slots.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestAccountManagementAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Forwards to the state-taking overload with null, so the rule on shared null state
            // above applies here too.
            this.ConnectionKeyIndicatorsBestAccountManagementAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestAccountManagementAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode, object userState) {
            // The same lazy pattern as the other operations: this field stays null until the first
            // asynchronous call on this instance.
            if ((this.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsBestAccountManagementOperationCompleted);
            }
            // The argument order must match the blocking call because both paths share the single
            // method description found by name.
            this.InvokeAsync("ConnectionKeyIndicatorsBestAccountManagement", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted, userState);
        }
        
        private void OnConnectionKeyIndicatorsBestAccountManagementOperationCompleted(object arg) {
            // Without a subscriber, both the DataSet and any error are discarded.
            if ((this.ConnectionKeyIndicatorsBestAccountManagementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is the object given to the five-argument overload, or null when the
                // four-argument overload was used.
                this.ConnectionKeyIndicatorsBestAccountManagementCompleted(this, new ConnectionKeyIndicatorsBestAccountManagementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountManagementList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountManagementList(int LoggingEmpID, string strDealerCode) {
            // Only two values go out here, LoggingEmpID then strDealerCode, so the array holds two
            // elements and no date or channel is sent.
            object[] results = this.Invoke("AccountManagementList", new object[] {
                        LoggingEmpID,
                        strDealerCode});
            // The DataSet is returned as deserialized; nothing here checks its tables or rows.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccountManagementListAsync(int LoggingEmpID, string strDealerCode) {
            // Null state again, so only one such call without its own state object can be pending
            // at a time.
            this.AccountManagementListAsync(LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccountManagementListAsync(int LoggingEmpID, string strDealerCode, object userState) {
            if ((this.AccountManagementListOperationCompleted == null)) {
                this.AccountManagementListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountManagementListOperationCompleted);
            }
            // The state object is not read here; it rides along and comes back as UserState on
            // AccountManagementListCompleted.
            this.InvokeAsync("AccountManagementList", new object[] {
                        LoggingEmpID,
                        strDealerCode}, this.AccountManagementListOperationCompleted, userState);
        }
        
        private void OnAccountManagementListOperationCompleted(object arg) {
            // The event field is read once for the null test and again for the call below.
            if ((this.AccountManagementListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled reports whether the base class cancelled the request, for example
                // through CancelAsync with the matching state object.
                this.AccountManagementListCompleted(this, new AccountManagementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestEmployees", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsBestEmployees(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Takes the same date, channel, logging employee and dealer parameters as the other
            // key-indicator calls, in the same order.
            object[] results = this.Invoke("ConnectionKeyIndicatorsBestEmployees", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode});
            // Results index zero is the only slot read.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestEmployeesAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            this.ConnectionKeyIndicatorsBestEmployeesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsBestEmployeesAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode, object userState) {
            // This operation gets its own callback field, so completions of different operations
            // never share a handler.
            if ((this.ConnectionKeyIndicatorsBestEmployeesOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsBestEmployeesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsBestEmployeesOperationCompleted);
            }
            // Results reach the handler only through the callback passed here.
            this.InvokeAsync("ConnectionKeyIndicatorsBestEmployees", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsBestEmployeesOperationCompleted, userState);
        }
        
        private void OnConnectionKeyIndicatorsBestEmployeesOperationCompleted(object arg) {
            if ((this.ConnectionKeyIndicatorsBestEmployeesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is passed through as the whole object array, not as the extracted
                // DataSet.
                this.ConnectionKeyIndicatorsBestEmployeesCompleted(this, new ConnectionKeyIndicatorsBestEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeImageList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] EmployeeImageList(string strDealerCode) {
            // The single string is still wrapped in a one-element object array, because Invoke
            // always takes an array of arguments.
            object[] results = this.Invoke("EmployeeImageList", new object[] {
                        strDealerCode});
            // The return attribute declares the response element as base64Binary, so the
            // serializer decodes the base64 text into this byte array; no length or content check
            // follows.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeImageListAsync(string strDealerCode) {
            // Null state, as with the other short overloads.
            this.EmployeeImageListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeImageListAsync(string strDealerCode, object userState) {
            if ((this.EmployeeImageListOperationCompleted == null)) {
                this.EmployeeImageListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeImageListOperationCompleted);
            }
            // The base64 decoding described for the blocking call applies equally to the result
            // carried by the completion arguments.
            this.InvokeAsync("EmployeeImageList", new object[] {
                        strDealerCode}, this.EmployeeImageListOperationCompleted, userState);
        }
        
        private void OnEmployeeImageListOperationCompleted(object arg) {
            // No subscriber means the decoded bytes are dropped.
            if ((this.EmployeeImageListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeImageListCompleted(this, new EmployeeImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeTargetList(int iEmployeeID, int iYear, string strDealerCode) {
            // Sends employee id, year and dealer code. For example, employee 42 yields { 42,
            // iYear, strDealerCode } on the wire under those parameter names.
            object[] results = this.Invoke("EmployeeTargetList", new object[] {
                        iEmployeeID,
                        iYear,
                        strDealerCode});
            // The cast yields the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeTargetListAsync(int iEmployeeID, int iYear, string strDealerCode) {
            this.EmployeeTargetListAsync(iEmployeeID, iYear, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeTargetListAsync(int iEmployeeID, int iYear, string strDealerCode, object userState) {
            if ((this.EmployeeTargetListOperationCompleted == null)) {
                this.EmployeeTargetListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeTargetListOperationCompleted);
            }
            // The same three values in the same order as the blocking call.
            this.InvokeAsync("EmployeeTargetList", new object[] {
                        iEmployeeID,
                        iYear,
                        strDealerCode}, this.EmployeeTargetListOperationCompleted, userState);
        }
        
        private void OnEmployeeTargetListOperationCompleted(object arg) {
            if ((this.EmployeeTargetListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are copied straight from the framework's
                // arguments.
                this.EmployeeTargetListCompleted(this, new EmployeeTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeTargetSave(System.Data.DataSet dsEmployeeTarget, string strDealerCode) {
            // The DataSet argument is serialized into the request. The returned DataSet is a
            // separate deserialized object, so anything the server changes appears only in the
            // return value, not in dsEmployeeTarget.
            object[] results = this.Invoke("EmployeeTargetSave", new object[] {
                        dsEmployeeTarget,
                        strDealerCode});
            // Callers wanting the server's version of the rows must use this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeTargetSaveAsync(System.Data.DataSet dsEmployeeTarget, string strDealerCode) {
            // Null state; the DataSet is still serialized when the request starts.
            this.EmployeeTargetSaveAsync(dsEmployeeTarget, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeTargetSaveAsync(System.Data.DataSet dsEmployeeTarget, string strDealerCode, object userState) {
            if ((this.EmployeeTargetSaveOperationCompleted == null)) {
                this.EmployeeTargetSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeTargetSaveOperationCompleted);
            }
            // The DataSet is serialized when the request is built, so changes made to it after
            // this call starts may not be included.
            this.InvokeAsync("EmployeeTargetSave", new object[] {
                        dsEmployeeTarget,
                        strDealerCode}, this.EmployeeTargetSaveOperationCompleted, userState);
        }
        
        private void OnEmployeeTargetSaveOperationCompleted(object arg) {
            if ((this.EmployeeTargetSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler gets the server's returned DataSet through Results, not the one that
                // was sent.
                this.EmployeeTargetSaveCompleted(this, new EmployeeTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetListWithNames", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeTargetListWithNames(int iYear, string strDealerCode) {
            // Takes a year and dealer code but no employee id, so the array has two elements: {
            // iYear, strDealerCode }.
            object[] results = this.Invoke("EmployeeTargetListWithNames", new object[] {
                        iYear,
                        strDealerCode});
            // The cast yields the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeTargetListWithNamesAsync(int iYear, string strDealerCode) {
            this.EmployeeTargetListWithNamesAsync(iYear, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeTargetListWithNamesAsync(int iYear, string strDealerCode, object userState) {
            if ((this.EmployeeTargetListWithNamesOperationCompleted == null)) {
                this.EmployeeTargetListWithNamesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeTargetListWithNamesOperationCompleted);
            }
            // Same two-value order as the blocking call.
            this.InvokeAsync("EmployeeTargetListWithNames", new object[] {
                        iYear,
                        strDealerCode}, this.EmployeeTargetListWithNamesOperationCompleted, userState);
        }
        
        private void OnEmployeeTargetListWithNamesOperationCompleted(object arg) {
            if ((this.EmployeeTargetListWithNamesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // This is the only place this operation's Completed event is raised.
                this.EmployeeTargetListWithNamesCompleted(this, new EmployeeTargetListWithNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentFunctionsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DepartmentFunctionsSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends a whole DataSet of changes. As with the target save, the returned DataSet is a
            // new object built from the response.
            object[] results = this.Invoke("DepartmentFunctionsSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The return value, not dsChanges, reflects what the server sent back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DepartmentFunctionsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.DepartmentFunctionsSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DepartmentFunctionsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.DepartmentFunctionsSaveOperationCompleted == null)) {
                this.DepartmentFunctionsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDepartmentFunctionsSaveOperationCompleted);
            }
            // dsChanges is serialized into the request built for this call.
            this.InvokeAsync("DepartmentFunctionsSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.DepartmentFunctionsSaveOperationCompleted, userState);
        }
        
        private void OnDepartmentFunctionsSaveOperationCompleted(object arg) {
            if ((this.DepartmentFunctionsSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error must be checked before reading the result; a failed save is not thrown
                // here.
                this.DepartmentFunctionsSaveCompleted(this, new DepartmentFunctionsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentFunctionsDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DepartmentFunctionsDelete(System.Data.DataSet dsChanges, string strDealerCode) {
            // Has the same shape as DepartmentFunctionsSave, a DataSet plus dealer code; only the
            // operation name and action differ here, so what is removed is decided by the service.
            object[] results = this.Invoke("DepartmentFunctionsDelete", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DepartmentFunctionsDeleteAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.DepartmentFunctionsDeleteAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DepartmentFunctionsDeleteAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.DepartmentFunctionsDeleteOperationCompleted == null)) {
                this.DepartmentFunctionsDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDepartmentFunctionsDeleteOperationCompleted);
            }
            // Uses the same argument order as the blocking delete.
            this.InvokeAsync("DepartmentFunctionsDelete", new object[] {
                        dsChanges,
                        strDealerCode}, this.DepartmentFunctionsDeleteOperationCompleted, userState);
        }
        
        private void OnDepartmentFunctionsDeleteOperationCompleted(object arg) {
            if ((this.DepartmentFunctionsDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Without a subscriber, the outcome of the asynchronous delete is not reported.
                this.DepartmentFunctionsDeleteCompleted(this, new DepartmentFunctionsDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SecurityGroupList(int iID, string strDealerCode) {
            // Sends iID and strDealerCode with no SOAP header, unlike the _Secure variant below.
            object[] results = this.Invoke("SecurityGroupList", new object[] {
                        iID,
                        strDealerCode});
            // The cast yields the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupListAsync(int iID, string strDealerCode) {
            this.SecurityGroupListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupListAsync(int iID, string strDealerCode, object userState) {
            if ((this.SecurityGroupListOperationCompleted == null)) {
                this.SecurityGroupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupListOperationCompleted);
            }
            // Same two-value order as the blocking call.
            this.InvokeAsync("SecurityGroupList", new object[] {
                        iID,
                        strDealerCode}, this.SecurityGroupListOperationCompleted, userState);
        }
        
        private void OnSecurityGroupListOperationCompleted(object arg) {
            if ((this.SecurityGroupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event arguments wrap the raw results for this operation only.
                this.SecurityGroupListCompleted(this, new SecurityGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupList_Secure", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet SecurityGroupList_Secure(int iID, string strDealerCode) {
            // Because of the SoapHeader attribute, Invoke also reads the member named
            // cCalritroAuthenticationValue and writes its value into the request header. It is
            // read on each call, so it has to be assigned before this method or its asynchronous
            // forms are used.
            object[] results = this.Invoke("SecurityGroupList_Secure", new object[] {
                        iID,
                        strDealerCode});
            // The parameters and result are the same as in SecurityGroupList; only the header and
            // operation name differ.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupList_SecureAsync(int iID, string strDealerCode) {
            this.SecurityGroupList_SecureAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupList_SecureAsync(int iID, string strDealerCode, object userState) {
            // A separate callback field from the non-secure list, so the two operations raise
            // different events.
            if ((this.SecurityGroupList_SecureOperationCompleted == null)) {
                this.SecurityGroupList_SecureOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupList_SecureOperationCompleted);
            }
            // InvokeAsync applies the same header attribute, so the value must be set before this
            // call, not just before the blocking one.
            this.InvokeAsync("SecurityGroupList_Secure", new object[] {
                        iID,
                        strDealerCode}, this.SecurityGroupList_SecureOperationCompleted, userState);
        }
        
        private void OnSecurityGroupList_SecureOperationCompleted(object arg) {
            if ((this.SecurityGroupList_SecureCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The state object comes back unchanged as UserState.
                this.SecurityGroupList_SecureCompleted(this, new SecurityGroupList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SecurityFunctionList(int iID, string strDealerCode) {
            // Has the same argument shape as SecurityGroupList but sends no header.
            object[] results = this.Invoke("SecurityFunctionList", new object[] {
                        iID,
                        strDealerCode});
            // The cast yields the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityFunctionListAsync(int iID, string strDealerCode) {
            this.SecurityFunctionListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityFunctionListAsync(int iID, string strDealerCode, object userState) {
            if ((this.SecurityFunctionListOperationCompleted == null)) {
                this.SecurityFunctionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityFunctionListOperationCompleted);
            }
            this.InvokeAsync("SecurityFunctionList", new object[] {
                        iID,
                        strDealerCode}, this.SecurityFunctionListOperationCompleted, userState);
        }
        
        private void OnSecurityFunctionListOperationCompleted(object arg) {
            if ((this.SecurityFunctionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is raised only when a handler is attached.
                this.SecurityFunctionListCompleted(this, new SecurityFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SecurityGroupSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // This save returns a bool instead of a DataSet, so the caller gets no rows back from
            // the server.
            object[] results = this.Invoke("SecurityGroupSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Slot zero holds a boxed bool, which is unboxed here.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SecurityGroupSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SecurityGroupSaveOperationCompleted == null)) {
                this.SecurityGroupSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupSaveOperationCompleted);
            }
            // dsChanges is serialized into the asynchronous request.
            this.InvokeAsync("SecurityGroupSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SecurityGroupSaveOperationCompleted, userState);
        }
        
        private void OnSecurityGroupSaveOperationCompleted(object arg) {
            if ((this.SecurityGroupSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool result stays inside Results until the typed event arguments are read.
                this.SecurityGroupSaveCompleted(this, new SecurityGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupSave_Secure", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public bool SecurityGroupSave_Secure(System.Data.DataSet dsChanges, string strDealerCode) {
            // Like SecurityGroupSave, but the request also carries the
            // cCalritroAuthenticationValue header.
            object[] results = this.Invoke("SecurityGroupSave_Secure", new object[] {
                        dsChanges,
                        strDealerCode});
            // The boxed bool in slot zero is unboxed, as in the non-secure save.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupSave_SecureAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SecurityGroupSave_SecureAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupSave_SecureAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // This callback field is separate from the non-secure save's, so each has its own
            // completion path.
            if ((this.SecurityGroupSave_SecureOperationCompleted == null)) {
                this.SecurityGroupSave_SecureOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupSave_SecureOperationCompleted);
            }
            this.InvokeAsync("SecurityGroupSave_Secure", new object[] {
                        dsChanges,
                        strDealerCode}, this.SecurityGroupSave_SecureOperationCompleted, userState);
        }
        
        private void OnSecurityGroupSave_SecureOperationCompleted(object arg) {
            if ((this.SecurityGroupSave_SecureCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error carries any fault from the secured call, including one raised by the
                // server about the header.
                this.SecurityGroupSave_SecureCompleted(this, new SecurityGroupSave_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SecurityGroupRightsList(int iGroupID, string strDealerCode) {
            // Takes a group id instead of the generic iID used by the other security lists.
            object[] results = this.Invoke("SecurityGroupRightsList", new object[] {
                        iGroupID,
                        strDealerCode});
            // The cast yields the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupRightsListAsync(int iGroupID, string strDealerCode) {
            this.SecurityGroupRightsListAsync(iGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupRightsListAsync(int iGroupID, string strDealerCode, object userState) {
            if ((this.SecurityGroupRightsListOperationCompleted == null)) {
                this.SecurityGroupRightsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupRightsListOperationCompleted);
            }
            // Same order as the blocking call: group id, then dealer code.
            this.InvokeAsync("SecurityGroupRightsList", new object[] {
                        iGroupID,
                        strDealerCode}, this.SecurityGroupRightsListOperationCompleted, userState);
        }
        
        private void OnSecurityGroupRightsListOperationCompleted(object arg) {
            if ((this.SecurityGroupRightsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is raised only when subscribed.
                this.SecurityGroupRightsListCompleted(this, new SecurityGroupRightsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsList_Secure", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet SecurityGroupRightsList_Secure(int iGroupID, string strDealerCode) {
            // Sends the cCalritroAuthenticationValue header along with iGroupID and strDealerCode.
            object[] results = this.Invoke("SecurityGroupRightsList_Secure", new object[] {
                        iGroupID,
                        strDealerCode});
            // The cast yields the DataSet from slot zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SecurityGroupRightsList_SecureAsync(int iGroupID, string strDealerCode) {
            // Null state, as with the other short overloads.
            this.SecurityGroupRightsList_SecureAsync(iGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SecurityGroupRightsList_SecureAsync(int iGroupID, string strDealerCode, object userState) {
            // The callback field is created on first use, as in the other operations.
            if ((this.SecurityGroupRightsList_SecureOperationCompleted == null)) {
                this.SecurityGroupRightsList_SecureOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupRightsList_SecureOperationCompleted);
            }
            // This request carries the same header as the blocking form, in the same argument
            // order as the non-secure rights call.
            this.InvokeAsync("SecurityGroupRightsList_Secure", new object[] {
                        iGroupID,
                        strDealerCode}, this.SecurityGroupRightsList_SecureOperationCompleted, userState);
        }
    }
}
