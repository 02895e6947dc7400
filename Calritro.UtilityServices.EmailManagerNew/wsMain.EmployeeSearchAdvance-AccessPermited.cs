/*
 * Sends employee search, permission, role, password, menu, function-list, login/logout and
 * access-check requests to the wsMain SOAP service through this partial client class. Each
 * operation has a blocking method that passes its arguments to Invoke in parameter order and casts
 * the first result element back to the declared type; for ref parameters, the second element is
 * written back as well. Each operation also has two Async overloads that call InvokeAsync and
 * return at once. Completion travels through a per-operation SendOrPostCallback field, created on
 * first use and then reused, into a private On...OperationCompleted method that raises the
 * matching Completed event. Some operations attach the cCalritroAuthenticationValue SOAP header
 * and others do not, and two pairs of same-named overloads are told apart on the wire by their
 * message names.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeSearchAdvance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeSearchAdvance(string sUname, string sLastName, string sFirstName, int iSiteID, int iGroupID, string strDealerCode) {
            // Invoke serializes these six values into the wrapped EmployeeSearchAdvance request
            // element in this exact order, matched by position to the method's parameters, so
            // reordering either the array or the signature breaks the mapping. The SoapHeader
            // attribute makes the client send the value held in its cCalritroAuthenticationValue
            // member as a header. A SOAP fault or transport failure is thrown from here rather
            // than returned.
            object[] results = this.Invoke("EmployeeSearchAdvance", new object[] {
                        sUname,
                        sLastName,
                        sFirstName,
                        iSiteID,
                        iGroupID,
                        strDealerCode});
            // results[0] is the deserialized return element. The cast gives null if no DataSet
            // came back and throws InvalidCastException if the element deserialized to some other
            // type.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void EmployeeSearchAdvanceAsync(string sUname, string sLastName, string sFirstName, int iSiteID, int iGroupID, string strDealerCode) {
            // Forwards with a null userState, so a completion handler cannot use state to tell
            // calls started this way apart from one another.
            this.EmployeeSearchAdvanceAsync(sUname, sLastName, sFirstName, iSiteID, iGroupID, strDealerCode, null);
        }

        /// <remarks/>
        public void EmployeeSearchAdvanceAsync(string sUname, string sLastName, string sFirstName, int iSiteID, int iGroupID, string strDealerCode, object userState) {
            // The delegate is built on the first async call and kept in the field, so later calls
            // reuse the same instance instead of allocating one each time.
            if ((this.EmployeeSearchAdvanceOperationCompleted == null)) {
                this.EmployeeSearchAdvanceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeSearchAdvanceOperationCompleted);
            }
            // InvokeAsync returns before the reply arrives. On completion, the callback is posted
            // to the synchronization context that was current here (for example, the UI thread of
            // a Windows Forms app), and any failure arrives in the callback's arguments instead of
            // being thrown to this caller.
            this.InvokeAsync("EmployeeSearchAdvance", new object[] {
                        sUname,
                        sLastName,
                        sFirstName,
                        iSiteID,
                        iGroupID,
                        strDealerCode}, this.EmployeeSearchAdvanceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the InvokeCompletedEventArgs that the base class hands to the callback and
        /// turns it into the operation-specific event.
        /// </summary>
        private void OnEmployeeSearchAdvanceOperationCompleted(object arg) {
            // With no subscriber the outcome, including any error, is dropped without notice, and
            // a handler attached after completion receives nothing for this call.
            if ((this.EmployeeSearchAdvanceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array, the Error, the Cancelled flag and the caller's userState
                // are passed through unchanged, so the handler sees the same userState object it
                // supplied.
                this.EmployeeSearchAdvanceCompleted(this, new EmployeeSearchAdvanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePermission", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeePermission(int EmployeeID, string strDealerCode) {
            // Same blocking pattern as EmployeeSearchAdvance, with only two values sent.
            // EmployeeID goes out as given, because the client does no range check, so zero or
            // negative IDs reach the service unchanged.
            object[] results = this.Invoke("EmployeePermission", new object[] {
                        EmployeeID,
                        strDealerCode});
            // The DataSet comes straight from results[0]. Its tables and columns are whatever the
            // service returns; nothing here checks them.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeePermissionAsync(int EmployeeID, string strDealerCode) {
            // Passes a null userState through to the full overload.
            this.EmployeePermissionAsync(EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeePermissionAsync(int EmployeeID, string strDealerCode, object userState) {
            // Lazily creates the shared completion delegate for this operation; it is reused by
            // every later EmployeePermissionAsync call on this client.
            if ((this.EmployeePermissionOperationCompleted == null)) {
                this.EmployeePermissionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeePermissionOperationCompleted);
            }
            // The two values go out in the same order as in the blocking EmployeePermission, and
            // the request carries the same authentication header.
            this.InvokeAsync("EmployeePermission", new object[] {
                        EmployeeID,
                        strDealerCode}, this.EmployeePermissionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion hook for EmployeePermissionAsync: it raises EmployeePermissionCompleted only
        /// if a handler is attached at that moment.
        /// </summary>
        private void OnEmployeePermissionOperationCompleted(object arg) {
            if ((this.EmployeePermissionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeePermissionCompleted(this, new EmployeePermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeRole", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeRole(int EmployeeID, string strDealerCode) {
            // Sends the same two values as EmployeePermission but to the EmployeeRole action. The
            // request also carries the cCalritroAuthenticationValue header.
            object[] results = this.Invoke("EmployeeRole", new object[] {
                        EmployeeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeRoleAsync(int EmployeeID, string strDealerCode) {
            // Null userState overload; completion still goes through EmployeeRoleCompleted.
            this.EmployeeRoleAsync(EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeRoleAsync(int EmployeeID, string strDealerCode, object userState) {
            // First async call creates the callback; after that, the stored delegate is reused.
            if ((this.EmployeeRoleOperationCompleted == null)) {
                this.EmployeeRoleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeRoleOperationCompleted);
            }
            this.InvokeAsync("EmployeeRole", new object[] {
                        EmployeeID,
                        strDealerCode}, this.EmployeeRoleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the raw completion data in EmployeeRoleCompletedEventArgs for subscribers of
        /// EmployeeRoleCompleted.
        /// </summary>
        private void OnEmployeeRoleOperationCompleted(object arg) {
            if ((this.EmployeeRoleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeRoleCompleted(this, new EmployeeRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeRoleSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeRoleSave(int EmployeeID, System.Data.DataSet dsEmployeeRole, string strDealerCode) {
            // Unlike the lookups above, this operation has no SoapHeader attribute, so no
            // cCalritroAuthenticationValue header is sent. The whole dsEmployeeRole DataSet is
            // serialized into the request body, placed between EmployeeID and the dealer code.
            object[] results = this.Invoke("EmployeeRoleSave", new object[] {
                        EmployeeID,
                        dsEmployeeRole,
                        strDealerCode});
            // The returned DataSet is a new object built by deserializing the reply, not the
            // dsEmployeeRole instance that was passed in, so changes made by the service appear
            // only in this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeRoleSaveAsync(int EmployeeID, System.Data.DataSet dsEmployeeRole, string strDealerCode) {
            // Forwards with a null userState.
            this.EmployeeRoleSaveAsync(EmployeeID, dsEmployeeRole, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeRoleSaveAsync(int EmployeeID, System.Data.DataSet dsEmployeeRole, string strDealerCode, object userState) {
            // The callback is created once and then reused for all EmployeeRoleSaveAsync calls.
            if ((this.EmployeeRoleSaveOperationCompleted == null)) {
                this.EmployeeRoleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeRoleSaveOperationCompleted);
            }
            // The DataSet is serialized when the request is sent, so changing dsEmployeeRole after
            // this call returns may or may not affect what reaches the service; callers should
            // leave it untouched until completion.
            this.InvokeAsync("EmployeeRoleSave", new object[] {
                        EmployeeID,
                        dsEmployeeRole,
                        strDealerCode}, this.EmployeeRoleSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeRoleSaveCompleted with the reply DataSet in Results, or with the error if
        /// the call failed.
        /// </summary>
        private void OnEmployeeRoleSaveOperationCompleted(object arg) {
            if ((this.EmployeeRoleSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeRoleSaveCompleted(this, new EmployeeRoleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePwdSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int EmployeePwdSave(int EmployeeID, string Password, string strDealerCode) {
            // Sends the password as an ordinary string element of the body, with no header
            // attribute on this operation. The int result is unboxed from results[0], and its
            // meaning is defined by the service.
            object[] results = this.Invoke("EmployeePwdSave", new object[] {
                        EmployeeID,
                        Password,
                        strDealerCode});
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeePwdSaveAsync(int EmployeeID, string Password, string strDealerCode) {
            // Null userState overload of the three-argument password save.
            this.EmployeePwdSaveAsync(EmployeeID, Password, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeePwdSaveAsync(int EmployeeID, string Password, string strDealerCode, object userState) {
            // This callback field belongs only to the three-argument password save; the flag
            // variant below has its own.
            if ((this.EmployeePwdSaveOperationCompleted == null)) {
                this.EmployeePwdSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeePwdSaveOperationCompleted);
            }
            // Argument order is EmployeeID, Password, strDealerCode, matching the blocking method.
            this.InvokeAsync("EmployeePwdSave", new object[] {
                        EmployeeID,
                        Password,
                        strDealerCode}, this.EmployeePwdSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeePwdSaveCompleted, which is separate from the event used by the overload
        /// with the next-login flag.
        /// </summary>
        private void OnEmployeePwdSaveOperationCompleted(object arg) {
            if ((this.EmployeePwdSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeePwdSaveCompleted(this, new EmployeePwdSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePwdSavewithNextloginFlage", RequestElementName="EmployeePwdSavewithNextloginFlage", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="EmployeePwdSavewithNextloginFlageResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="EmployeePwdSave1")]
        [return: System.Xml.Serialization.XmlElementAttribute("EmployeePwdSavewithNextloginFlageResult")]
        public int EmployeePwdSave(int EmployeeID, string Password, bool bnextLogingFlage, string strDealerCode) {
            // This overload has the same C# name as EmployeePwdSave, so the WebMethod MessageName
            // EmployeePwdSave1 is what identifies it: Invoke is given that name, while the
            // SoapDocumentMethod attribute maps it to the EmployeePwdSavewithNextloginFlage
            // request element and action. The answer is read from the
            // EmployeePwdSavewithNextloginFlageResult element named by the return attribute.
            object[] results = this.Invoke("EmployeePwdSave1", new object[] {
                        EmployeeID,
                        Password,
                        bnextLogingFlage,
                        strDealerCode});
            // The int result is taken from the EmployeePwdSavewithNextloginFlageResult element,
            // which the deserializer places at results[0].
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeePwdSave1Async(int EmployeeID, string Password, bool bnextLogingFlage, string strDealerCode) {
            // The async methods are named after the message name, so their callback field and
            // Completed event stay separate from those of the three-argument EmployeePwdSave.
            this.EmployeePwdSave1Async(EmployeeID, Password, bnextLogingFlage, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeePwdSave1Async(int EmployeeID, string Password, bool bnextLogingFlage, string strDealerCode, object userState) {
            // Creates the EmployeePwdSave1 callback on first use only.
            if ((this.EmployeePwdSave1OperationCompleted == null)) {
                this.EmployeePwdSave1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeePwdSave1OperationCompleted);
            }
            // bnextLogingFlage is sent third, between Password and strDealerCode, exactly as in
            // the blocking overload.
            this.InvokeAsync("EmployeePwdSave1", new object[] {
                        EmployeeID,
                        Password,
                        bnextLogingFlage,
                        strDealerCode}, this.EmployeePwdSave1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion hook for the flag variant; it raises EmployeePwdSave1Completed only.
        /// </summary>
        private void OnEmployeePwdSave1OperationCompleted(object arg) {
            if ((this.EmployeePwdSave1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeePwdSave1Completed(this, new EmployeePwdSave1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenu", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Xml.XmlNode EmployeeMenu(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Returns raw XML rather than a DataSet: the result element is deserialized to an
            // XmlNode and handed back as is. This request has no header attribute, unlike
            // EmployeeMenuDataset, which takes the same three arguments.
            object[] results = this.Invoke("EmployeeMenu", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            // The caller receives the XmlNode itself and must navigate its structure; a null
            // result passes through as null.
            return ((System.Xml.XmlNode)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeMenuAsync(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Null userState overload of EmployeeMenuAsync.
            this.EmployeeMenuAsync(EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeMenuAsync(int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            // The callback is built once per client and stored for reuse.
            if ((this.EmployeeMenuOperationCompleted == null)) {
                this.EmployeeMenuOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeMenuOperationCompleted);
            }
            this.InvokeAsync("EmployeeMenu", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.EmployeeMenuOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the XmlNode result, or the error, to EmployeeMenuCompleted subscribers.
        /// </summary>
        private void OnEmployeeMenuOperationCompleted(object arg) {
            if ((this.EmployeeMenuCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeMenuCompleted(this, new EmployeeMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenuDataset", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeMenuDataset(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Takes the same arguments as EmployeeMenu but adds the authentication header and
            // returns the menu as a DataSet.
            object[] results = this.Invoke("EmployeeMenuDataset", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeMenuDatasetAsync(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Forwards with a null userState.
            this.EmployeeMenuDatasetAsync(EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeMenuDatasetAsync(int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            // Creates the callback lazily; every later EmployeeMenuDatasetAsync call reuses it.
            if ((this.EmployeeMenuDatasetOperationCompleted == null)) {
                this.EmployeeMenuDatasetOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeMenuDatasetOperationCompleted);
            }
            this.InvokeAsync("EmployeeMenuDataset", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.EmployeeMenuDatasetOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeMenuDatasetCompleted when the async request finishes.
        /// </summary>
        private void OnEmployeeMenuDatasetOperationCompleted(object arg) {
            if ((this.EmployeeMenuDatasetCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeMenuDatasetCompleted(this, new EmployeeMenuDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenuForFunction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeMenuForFunction(int EmployeeID, int ApplicationID, int FunctionID, string strDealerCode) {
            // Four values are sent, with FunctionID placed between ApplicationID and the dealer
            // code. No authentication header is attached to this operation.
            object[] results = this.Invoke("EmployeeMenuForFunction", new object[] {
                        EmployeeID,
                        ApplicationID,
                        FunctionID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeMenuForFunctionAsync(int EmployeeID, int ApplicationID, int FunctionID, string strDealerCode) {
            // Null userState overload.
            this.EmployeeMenuForFunctionAsync(EmployeeID, ApplicationID, FunctionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeMenuForFunctionAsync(int EmployeeID, int ApplicationID, int FunctionID, string strDealerCode, object userState) {
            // The callback is initialized once and then shared by later calls.
            if ((this.EmployeeMenuForFunctionOperationCompleted == null)) {
                this.EmployeeMenuForFunctionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeMenuForFunctionOperationCompleted);
            }
            // Same argument order as the blocking EmployeeMenuForFunction.
            this.InvokeAsync("EmployeeMenuForFunction", new object[] {
                        EmployeeID,
                        ApplicationID,
                        FunctionID,
                        strDealerCode}, this.EmployeeMenuForFunctionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeMenuForFunctionCompleted with the DataSet reply or the error.
        /// </summary>
        private void OnEmployeeMenuForFunctionOperationCompleted(object arg) {
            if ((this.EmployeeMenuForFunctionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeMenuForFunctionCompleted(this, new EmployeeMenuForFunctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FunctionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet FunctionList(int FunctionID, string strDealerCode) {
            // Sends only a FunctionID and the dealer code, with no employee and no authentication
            // header.
            object[] results = this.Invoke("FunctionList", new object[] {
                        FunctionID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void FunctionListAsync(int FunctionID, string strDealerCode) {
            // Null userState overload of FunctionListAsync.
            this.FunctionListAsync(FunctionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void FunctionListAsync(int FunctionID, string strDealerCode, object userState) {
            // The callback is created on first async use.
            if ((this.FunctionListOperationCompleted == null)) {
                this.FunctionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnFunctionListOperationCompleted);
            }
            this.InvokeAsync("FunctionList", new object[] {
                        FunctionID,
                        strDealerCode}, this.FunctionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises FunctionListCompleted when a subscriber exists at completion time.
        /// </summary>
        private void OnFunctionListOperationCompleted(object arg) {
            if ((this.FunctionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.FunctionListCompleted(this, new FunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeFunctionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeFunctionList(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Sends EmployeeID, ApplicationID and the dealer code with the authentication header,
            // unlike FunctionList.
            object[] results = this.Invoke("EmployeeFunctionList", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeFunctionListAsync(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Forwards with a null userState.
            this.EmployeeFunctionListAsync(EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeFunctionListAsync(int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            // The callback is created once and kept for reuse.
            if ((this.EmployeeFunctionListOperationCompleted == null)) {
                this.EmployeeFunctionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeFunctionListOperationCompleted);
            }
            this.InvokeAsync("EmployeeFunctionList", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.EmployeeFunctionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeFunctionListCompleted with the completion data.
        /// </summary>
        private void OnEmployeeFunctionListOperationCompleted(object arg) {
            if ((this.EmployeeFunctionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeFunctionListCompleted(this, new EmployeeFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLogin", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool EmployeeLogin(string username, string password, ref int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, bool IsAccountLocked, string strDealerCode) {
            // employeeID is a ref parameter, so its incoming value is sent third, and the
            // service's value for it comes back at results[1], after the bool return at
            // results[0]. For example, a caller that passes 0 ends up holding whatever ID the
            // reply carries. If Invoke throws, the write-back never runs and the caller's variable
            // keeps its old value. All ten values are matched by position, so the order here must
            // follow the signature.
            object[] results = this.Invoke("EmployeeLogin", new object[] {
                        username,
                        password,
                        employeeID,
                        ApplicationID,
                        MACAddress,
                        PublicIP,
                        InternalIP,
                        SiteID,
                        IsAccountLocked,
                        strDealerCode});
            // employeeID is written before the return, so the caller sees the service's value even
            // when the login result is false.
            employeeID = ((int)(results[1]));
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeLoginAsync(string username, string password, int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, bool IsAccountLocked, string strDealerCode) {
            // The async form takes employeeID by value, because a ref cannot outlive the call. The
            // returned ID reaches the caller only inside the Results array handed to the
            // EmployeeLoginCompleted handler.
            this.EmployeeLoginAsync(username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeLoginAsync(string username, string password, int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, bool IsAccountLocked, string strDealerCode, object userState) {
            // The login callback is created once per client instance.
            if ((this.EmployeeLoginOperationCompleted == null)) {
                this.EmployeeLoginOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeLoginOperationCompleted);
            }
            // The same ten values are sent in the same order as the blocking login, including the
            // caller's current employeeID.
            this.InvokeAsync("EmployeeLogin", new object[] {
                        username,
                        password,
                        employeeID,
                        ApplicationID,
                        MACAddress,
                        PublicIP,
                        InternalIP,
                        SiteID,
                        IsAccountLocked,
                        strDealerCode}, this.EmployeeLoginOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeLoginCompleted; the handler's args carry both the bool result and the
        /// returned employeeID from Results.
        /// </summary>
        private void OnEmployeeLoginOperationCompleted(object arg) {
            if ((this.EmployeeLoginCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeLoginCompleted(this, new EmployeeLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLogoutUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool EmployeeLogoutUpdate(int EmployeeID, int SiteID, int WorkstationID, int ApplicationID, string strDealerCode) {
            // Five values are sent positionally: employee, site, workstation, application and
            // dealer code. The bool reply is unboxed from results[0].
            object[] results = this.Invoke("EmployeeLogoutUpdate", new object[] {
                        EmployeeID,
                        SiteID,
                        WorkstationID,
                        ApplicationID,
                        strDealerCode});
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeLogoutUpdateAsync(int EmployeeID, int SiteID, int WorkstationID, int ApplicationID, string strDealerCode) {
            // Null userState overload of EmployeeLogoutUpdateAsync.
            this.EmployeeLogoutUpdateAsync(EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeeLogoutUpdateAsync(int EmployeeID, int SiteID, int WorkstationID, int ApplicationID, string strDealerCode, object userState) {
            // Creates the logout callback on first use.
            if ((this.EmployeeLogoutUpdateOperationCompleted == null)) {
                this.EmployeeLogoutUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeLogoutUpdateOperationCompleted);
            }
            // Argument order matches the blocking EmployeeLogoutUpdate.
            this.InvokeAsync("EmployeeLogoutUpdate", new object[] {
                        EmployeeID,
                        SiteID,
                        WorkstationID,
                        ApplicationID,
                        strDealerCode}, this.EmployeeLogoutUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises EmployeeLogoutUpdateCompleted when the async logout update finishes.
        /// </summary>
        private void OnEmployeeLogoutUpdateOperationCompleted(object arg) {
            if ((this.EmployeeLogoutUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeLogoutUpdateCompleted(this, new EmployeeLogoutUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermited", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccessPermited(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Sends FunctionID first, then ApplicationID and EmployeeID; swapping these ints
            // compiles silently but asks the service about the wrong IDs. The yes/no answer is
            // unboxed from results[0].
            object[] results = this.Invoke("AccessPermited", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode});
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccessPermitedAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Forwards with a null userState.
            this.AccessPermitedAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccessPermitedAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode, object userState) {
            // The callback is stored for reuse across AccessPermitedAsync calls.
            if ((this.AccessPermitedOperationCompleted == null)) {
                this.AccessPermitedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccessPermitedOperationCompleted);
            }
            this.InvokeAsync("AccessPermited", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode}, this.AccessPermitedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AccessPermitedCompleted; the override-aware AccessPermited overload reports
        /// through AccessPermited1Completed instead.
        /// </summary>
        private void OnAccessPermitedOperationCompleted(object arg) {
            if ((this.AccessPermitedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccessPermitedCompleted(this, new AccessPermitedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedForSaleReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccessPermitedForSaleReturn(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Same argument shape and order as AccessPermited but targets the
            // AccessPermitedForSaleReturn action, so a mix-up between the two methods cannot be
            // caught by the compiler.
            object[] results = this.Invoke("AccessPermitedForSaleReturn", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode});
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccessPermitedForSaleReturnAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Null userState overload.
            this.AccessPermitedForSaleReturnAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccessPermitedForSaleReturnAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode, object userState) {
            // The callback is created on the first async sale-return check.
            if ((this.AccessPermitedForSaleReturnOperationCompleted == null)) {
                this.AccessPermitedForSaleReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccessPermitedForSaleReturnOperationCompleted);
            }
            this.InvokeAsync("AccessPermitedForSaleReturn", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode}, this.AccessPermitedForSaleReturnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AccessPermitedForSaleReturnCompleted with the bool result or the error.
        /// </summary>
        private void OnAccessPermitedForSaleReturnOperationCompleted(object arg) {
            if ((this.AccessPermitedForSaleReturnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccessPermitedForSaleReturnCompleted(this, new AccessPermitedForSaleReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedOverride", RequestElementName="AccessPermitedOverride", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="AccessPermitedOverrideResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="AccessPermited1")]
        [return: System.Xml.Serialization.XmlElementAttribute("AccessPermitedOverrideResult")]
        public bool AccessPermited(int FunctionID, int ApplicationID, int EmployeeID, ref bool bIsOverride, string strDealerCode) {
            // This overload shares the C# name AccessPermited, so it is identified by the message
            // name AccessPermited1, which is passed to Invoke. On the wire it uses the
            // AccessPermitedOverride request element and action. bIsOverride is a ref parameter:
            // its current value is sent fourth, and the service's value comes back at results[1].
            object[] results = this.Invoke("AccessPermited1", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        bIsOverride,
                        strDealerCode});
            // Example: a caller passes false, and if the reply's second element is true, the
            // variable becomes true. This write-back is independent of the permission result
            // returned next.
            bIsOverride = ((bool)(results[1]));
            // The permission answer itself comes from results[0], the AccessPermitedOverrideResult
            // element.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AccessPermited1Async(int FunctionID, int ApplicationID, int EmployeeID, bool bIsOverride, string strDealerCode) {
            // The async form takes bIsOverride by value; the service's updated flag is available
            // only in the Results array given to the AccessPermited1Completed handler.
            this.AccessPermited1Async(FunctionID, ApplicationID, EmployeeID, bIsOverride, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccessPermited1Async(int FunctionID, int ApplicationID, int EmployeeID, bool bIsOverride, string strDealerCode, object userState) {
            // The AccessPermited1 callback is created once and then reused.
            if ((this.AccessPermited1OperationCompleted == null)) {
                this.AccessPermited1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccessPermited1OperationCompleted);
            }
            // Sends the same five values as the blocking override overload, in the same order.
            this.InvokeAsync("AccessPermited1", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        bIsOverride,
                        strDealerCode}, this.AccessPermited1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion hook for the override-aware check; it raises AccessPermited1Completed and not
        /// AccessPermitedCompleted.
        /// </summary>
        private void OnAccessPermited1OperationCompleted(object arg) {
            if ((this.AccessPermited1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccessPermited1Completed(this, new AccessPermited1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
