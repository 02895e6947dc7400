/*
 * Client-side SOAP calls to the wsMain web service. They cover security function categories, group
 * rights, a user-group search, a permission check, an employee menu, and product type and product
 * class data. The operations share one pattern. A blocking method passes an operation name and an
 * argument array to the base Invoke and casts the first result. A pair of Async overloads lazily
 * creates a SendOrPostCallback field and hands it to InvokeAsync. A private completion handler
 * then copies the InvokeCompletedEventArgs into typed event args and raises the matching Completed
 * event. Each _Secure method differs from its plain twin in its SOAP action and by a SoapHeader
 * attribute that sends the cCalritroAuthenticationValue member. The name string given to Invoke
 * and InvokeAsync must match the method name or its MessageName, because the base class uses it to
 * find the SOAP metadata.
 */
using System.ComponentModel;
using System.Web.Services;
using System.Web.Services.Protocols;
using System.Xml.Serialization;
using System.Data;

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Runs when a SecurityGroupRightsList_Secure asynchronous call finishes. The base class
        /// posts it through the SendOrPostCallback given to InvokeAsync, so it runs on the
        /// SynchronizationContext captured when the call began, such as a UI thread. If nothing is
        /// attached to SecurityGroupRightsList_SecureCompleted, the outcome, including any error,
        /// is dropped without notice.
        /// </summary>
        private void OnSecurityGroupRightsList_SecureOperationCompleted(object arg) {
            if ((this.SecurityGroupRightsList_SecureCompleted != null)) {
                // The base class always passes this callback an InvokeCompletedEventArgs, so the
                // cast holds. Results, Error, Cancelled and UserState are copied unchanged into
                // the typed args, so a subscriber should check Error and Cancelled before reading
                // the result.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityGroupRightsList_SecureCompleted(this, new SecurityGroupRightsList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// This attribute supplies the SOAP action and the wrapped request element name. In Wrapped
        /// style each argument becomes a child element named after its parameter, so renaming
        /// iFunctionCategoryID or strDealerCode changes the message the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SecurityFunctionCategoryList(int iFunctionCategoryID, string strDealerCode) {
            // Invoke blocks until the response arrives. It finds this method's metadata through
            // the name string and serialises the array in parameter order. It throws a
            // SoapException if the server returns a fault. For example, arguments 7 and "D01"
            // become a SecurityFunctionCategoryList element holding iFunctionCategoryID 7 and
            // strDealerCode D01.
            object[] results = this.Invoke("SecurityFunctionCategoryList", new object[] {
                        iFunctionCategoryID,
                        strDealerCode});
            // Index 0 holds the deserialised return value. Out parameters would follow it, but
            // this operation has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passing null as userState means the Completed handler can't tell this call apart from
        /// others, and CancelAsync can't target it on its own.
        /// </summary>
        public void SecurityFunctionCategoryListAsync(int iFunctionCategoryID, string strDealerCode) {
            this.SecurityFunctionCategoryListAsync(iFunctionCategoryID, strDealerCode, null);
        }
        
        public void SecurityFunctionCategoryListAsync(int iFunctionCategoryID, string strDealerCode, object userState) {
            // The callback delegate is built once, on the first asynchronous call, and then reused
            // for every later call on this proxy instance.
            if ((this.SecurityFunctionCategoryListOperationCompleted == null)) {
                this.SecurityFunctionCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityFunctionCategoryListOperationCompleted);
            }
            // InvokeAsync returns at once and the result arrives later through the callback. The
            // userState comes back unchanged in the completion args, which is how overlapping
            // calls are matched to their results.
            this.InvokeAsync("SecurityFunctionCategoryList", new object[] {
                        iFunctionCategoryID,
                        strDealerCode}, this.SecurityFunctionCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured synchronization context once the request completes, fails or is
        /// cancelled. With no subscribers, the DataSet or error is discarded.
        /// </summary>
        private void OnSecurityFunctionCategoryListOperationCompleted(object arg) {
            if ((this.SecurityFunctionCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityFunctionCategoryListCompleted(this, new SecurityFunctionCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The header attribute names the member "cCalritroAuthenticationValue" on this proxy. Its
        /// value is serialised into the SOAP header on each call, so assign it before calling any
        /// _Secure method. The plain SecurityFunctionCategoryList above carries no header attribute
        /// and sends none.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionCategoryList_Secure", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SecurityFunctionCategoryList_Secure(int iFunctionCategoryID, string strDealerCode) {
            // The payload is identical to the plain call. Only the SOAP action, the wrapper
            // element name and the added authentication header differ.
            object[] results = this.Invoke("SecurityFunctionCategoryList_Secure", new object[] {
                        iFunctionCategoryID,
                        strDealerCode});
            // A reference cast of null succeeds, so a response that carries no DataSet yields null
            // here instead of an exception. Callers should allow for that.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Delegates to the three-argument overload with a null userState, like every two-argument
        /// Async overload here.
        /// </summary>
        public void SecurityFunctionCategoryList_SecureAsync(int iFunctionCategoryID, string strDealerCode) {
            this.SecurityFunctionCategoryList_SecureAsync(iFunctionCategoryID, strDealerCode, null);
        }
        
        public void SecurityFunctionCategoryList_SecureAsync(int iFunctionCategoryID, string strDealerCode, object userState) {
            // Has its own callback field, separate from the unsecured call's, so completions of
            // the two operations raise their own events.
            if ((this.SecurityFunctionCategoryList_SecureOperationCompleted == null)) {
                this.SecurityFunctionCategoryList_SecureOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityFunctionCategoryList_SecureOperationCompleted);
            }
            // The header member is read by the base class while it builds the request, not at this
            // line. Any value assigned before the call goes with it.
            this.InvokeAsync("SecurityFunctionCategoryList_Secure", new object[] {
                        iFunctionCategoryID,
                        strDealerCode}, this.SecurityFunctionCategoryList_SecureOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SecurityFunctionCategoryList_SecureCompleted, not the unsecured event, so
        /// handlers must be attached to the event that matches the method called.
        /// </summary>
        private void OnSecurityFunctionCategoryList_SecureOperationCompleted(object arg) {
            if ((this.SecurityFunctionCategoryList_SecureCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityFunctionCategoryList_SecureCompleted(this, new SecurityFunctionCategoryList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Unlike the list calls, this operation's wrapped response holds a boolean result element
        /// rather than a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SecurityGroupRightsSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // XmlSerializer writes dsChanges as an inline schema followed by a diffgram, so each
            // row's state (Added, Modified or Deleted) travels with it. A DataSet on which
            // AcceptChanges has already run sends all its rows as unchanged.
            object[] results = this.Invoke("SecurityGroupRightsSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The cast unboxes, so index 0 must hold a boolean. A null there would throw a
            // NullReferenceException rather than give false.
            return ((bool)(results[0]));
        }
        
        public void SecurityGroupRightsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SecurityGroupRightsSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The same DataSet reference is held in the argument array until serialisation. Editing
        /// dsChanges after this call but before the request is written can change what is sent.
        /// </summary>
        public void SecurityGroupRightsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SecurityGroupRightsSaveOperationCompleted == null)) {
                this.SecurityGroupRightsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupRightsSaveOperationCompleted);
            }
            this.InvokeAsync("SecurityGroupRightsSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SecurityGroupRightsSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the save finishes. The typed args carry the boolean result alongside Error and
        /// Cancelled.
        /// </summary>
        private void OnSecurityGroupRightsSaveOperationCompleted(object arg) {
            if ((this.SecurityGroupRightsSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityGroupRightsSaveCompleted(this, new SecurityGroupRightsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes two strings, both sent as child elements named strName and strDealerCode inside a
        /// SearchUserGroups element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchUserGroups", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchUserGroups(string strName, string strDealerCode) {
            // Any text in strName, such as "Admin", is sent as-is; this method does no trimming or
            // wildcard handling.
            object[] results = this.Invoke("SearchUserGroups", new object[] {
                        strName,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SearchUserGroupsAsync(string strName, string strDealerCode) {
            this.SearchUserGroupsAsync(strName, strDealerCode, null);
        }
        
        /// <summary>
        /// Matches the other Async methods: a lazy callback, then a non-blocking InvokeAsync with
        /// the caller's userState.
        /// </summary>
        public void SearchUserGroupsAsync(string strName, string strDealerCode, object userState) {
            if ((this.SearchUserGroupsOperationCompleted == null)) {
                this.SearchUserGroupsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchUserGroupsOperationCompleted);
            }
            this.InvokeAsync("SearchUserGroups", new object[] {
                        strName,
                        strDealerCode}, this.SearchUserGroupsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber to SearchUserGroupsCompleted, the search result is lost. Attach the
        /// handler before starting the call.
        /// </summary>
        private void OnSearchUserGroupsOperationCompleted(object arg) {
            if ((this.SearchUserGroupsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SearchUserGroupsCompleted(this, new SearchUserGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Like the other _Secure calls, this one sends the cCalritroAuthenticationValue member as
        /// a SOAP header. SecurityGroupRightsSave above takes the same arguments but sends no
        /// header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsSave_Secure", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SecurityGroupRightsSave_Secure(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the same DataSet diffgram and dealer code as SecurityGroupRightsSave, together
            // with the cCalritroAuthenticationValue header. It targets the _Secure action.
            object[] results = this.Invoke("SecurityGroupRightsSave_Secure", new object[] {
                        dsChanges,
                        strDealerCode});
            // Same unboxing rule as the unsecured save: index 0 must hold a boolean.
            return ((bool)(results[0]));
        }
        
        public void SecurityGroupRightsSave_SecureAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Starts the header-carrying save with no userState.
            this.SecurityGroupRightsSave_SecureAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// This is the async form of the header-carrying save. The header value is read when the
        /// request is serialised, so changing cCalritroAuthenticationValue before completion may
        /// affect a call still in flight.
        /// </summary>
        public void SecurityGroupRightsSave_SecureAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // This callback field is separate from the unsecured save's, so the two save
            // operations never share a completion path.
            if ((this.SecurityGroupRightsSave_SecureOperationCompleted == null)) {
                this.SecurityGroupRightsSave_SecureOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityGroupRightsSave_SecureOperationCompleted);
            }
            // The message name here selects the _Secure metadata, which is what makes the base
            // class add the header.
            this.InvokeAsync("SecurityGroupRightsSave_Secure", new object[] {
                        dsChanges,
                        strDealerCode}, this.SecurityGroupRightsSave_SecureOperationCompleted, userState);
        }
        
        private void OnSecurityGroupRightsSave_SecureOperationCompleted(object arg) {
            if ((this.SecurityGroupRightsSave_SecureCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityGroupRightsSave_SecureCompleted(this, new SecurityGroupRightsSave_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Asks the server a yes/no question. The boolean comes back as the wrapped result element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityIsUserHavingFunctionPermission", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SecurityIsUserHavingFunctionPermission(int iEmployeeID, int iFunctionID, int iApplicationID, string strDealerCode) {
            // All three ids are int, so swapping iFunctionID and iApplicationID still compiles but
            // sends a different query. The array must stay in the declared parameter order.
            object[] results = this.Invoke("SecurityIsUserHavingFunctionPermission", new object[] {
                        iEmployeeID,
                        iFunctionID,
                        iApplicationID,
                        strDealerCode});
            // Unboxes index 0. A null result would throw rather than read as false.
            return ((bool)(results[0]));
        }
        
        public void SecurityIsUserHavingFunctionPermissionAsync(int iEmployeeID, int iFunctionID, int iApplicationID, string strDealerCode) {
            this.SecurityIsUserHavingFunctionPermissionAsync(iEmployeeID, iFunctionID, iApplicationID, strDealerCode, null);
        }
        
        /// <summary>
        /// Takes the same four values plus userState. They are passed to InvokeAsync in the same
        /// order as the blocking call.
        /// </summary>
        public void SecurityIsUserHavingFunctionPermissionAsync(int iEmployeeID, int iFunctionID, int iApplicationID, string strDealerCode, object userState) {
            if ((this.SecurityIsUserHavingFunctionPermissionOperationCompleted == null)) {
                this.SecurityIsUserHavingFunctionPermissionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSecurityIsUserHavingFunctionPermissionOperationCompleted);
            }
            this.InvokeAsync("SecurityIsUserHavingFunctionPermission", new object[] {
                        iEmployeeID,
                        iFunctionID,
                        iApplicationID,
                        strDealerCode}, this.SecurityIsUserHavingFunctionPermissionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SecurityIsUserHavingFunctionPermissionCompleted on the captured context. The
        /// typed args wrap the boolean result.
        /// </summary>
        private void OnSecurityIsUserHavingFunctionPermissionOperationCompleted(object arg) {
            if ((this.SecurityIsUserHavingFunctionPermissionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SecurityIsUserHavingFunctionPermissionCompleted(this, new SecurityIsUserHavingFunctionPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return type is XmlNode, so the serializer hands back the XML content of the result
        /// element instead of mapping it to a typed object.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeApplicationMenuXML", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Xml.XmlNode EmployeeApplicationMenuXML(int EmployeeID, int ApplicationID, string strDealerCode) {
            // Parameter names EmployeeID and ApplicationID differ in style from the other methods,
            // but as wrapped child element names they must stay exactly as written.
            object[] results = this.Invoke("EmployeeApplicationMenuXML", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            // The node belongs to the response document built by the serializer. Callers can read
            // it or import it into their own XmlDocument.
            return ((System.Xml.XmlNode)(results[0]));
        }
        
        public void EmployeeApplicationMenuXMLAsync(int EmployeeID, int ApplicationID, string strDealerCode) {
            this.EmployeeApplicationMenuXMLAsync(EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <summary>
        /// The callback field is created once; later calls reuse it along with their own userState.
        /// </summary>
        public void EmployeeApplicationMenuXMLAsync(int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            if ((this.EmployeeApplicationMenuXMLOperationCompleted == null)) {
                this.EmployeeApplicationMenuXMLOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeApplicationMenuXMLOperationCompleted);
            }
            this.InvokeAsync("EmployeeApplicationMenuXML", new object[] {
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.EmployeeApplicationMenuXMLOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the menu node through EmployeeApplicationMenuXMLCompleted on the captured
        /// context.
        /// </summary>
        private void OnEmployeeApplicationMenuXMLOperationCompleted(object arg) {
            if ((this.EmployeeApplicationMenuXMLCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeApplicationMenuXMLCompleted(this, new EmployeeApplicationMenuXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a DataSet, rebuilt on the client from the schema and data in the response.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductTypeList(int ProductTypeID, string strDealerCode) {
            // Two values are sent: ProductTypeID and strDealerCode, in that order.
            object[] results = this.Invoke("ProductTypeList", new object[] {
                        ProductTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductTypeListAsync(int ProductTypeID, string strDealerCode) {
            this.ProductTypeListAsync(ProductTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Follows the shared async pattern, with its own callback field.
        /// </summary>
        public void ProductTypeListAsync(int ProductTypeID, string strDealerCode, object userState) {
            if ((this.ProductTypeListOperationCompleted == null)) {
                this.ProductTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductTypeListOperationCompleted);
            }
            this.InvokeAsync("ProductTypeList", new object[] {
                        ProductTypeID,
                        strDealerCode}, this.ProductTypeListOperationCompleted, userState);
        }
        
        private void OnProductTypeListOperationCompleted(object arg) {
            if ((this.ProductTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductTypeListCompleted(this, new ProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This save returns a DataSet, unlike SecurityGroupRightsSave, which returns bool. Callers
        /// must read the returned DataSet instead of expecting a success flag.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductTypeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductTypeSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges goes out as a diffgram. The reply is a separate DataSet built from the
            // response, not the object that was passed in.
            object[] results = this.Invoke("ProductTypeSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The cast yields the new DataSet, or null if the response carries none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductTypeSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductTypeSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet passed here is serialised when the request is written, not at the time of
        /// this call.
        /// </summary>
        public void ProductTypeSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductTypeSaveOperationCompleted == null)) {
                this.ProductTypeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductTypeSaveOperationCompleted);
            }
            this.InvokeAsync("ProductTypeSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductTypeSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// The typed args wrap the DataSet returned by the save, together with Error and Cancelled.
        /// </summary>
        private void OnProductTypeSaveOperationCompleted(object arg) {
            if ((this.ProductTypeSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductTypeSaveCompleted(this, new ProductTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends five values. ActiveOnly is written as an XML boolean element, and sName,
        /// iSearchOpt and ProductTypeID are passed through unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassSearch(string sName, int iSearchOpt, int ProductTypeID, bool ActiveOnly, string strDealerCode) {
            // Order matters: with sName "Pump", iSearchOpt 1, ProductTypeID 3, ActiveOnly true and
            // "D01", the elements appear in that same order inside ProductClassSearch.
            object[] results = this.Invoke("ProductClassSearch", new object[] {
                        sName,
                        iSearchOpt,
                        ProductTypeID,
                        ActiveOnly,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassSearchAsync(string sName, int iSearchOpt, int ProductTypeID, bool ActiveOnly, string strDealerCode) {
            this.ProductClassSearchAsync(sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState is passed to InvokeAsync and returned in ProductClassSearchCompleted.
        /// </summary>
        public void ProductClassSearchAsync(string sName, int iSearchOpt, int ProductTypeID, bool ActiveOnly, string strDealerCode, object userState) {
            if ((this.ProductClassSearchOperationCompleted == null)) {
                this.ProductClassSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassSearchOperationCompleted);
            }
            this.InvokeAsync("ProductClassSearch", new object[] {
                        sName,
                        iSearchOpt,
                        ProductTypeID,
                        ActiveOnly,
                        strDealerCode}, this.ProductClassSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassSearchCompleted only when a handler is attached.
        /// </summary>
        private void OnProductClassSearchOperationCompleted(object arg) {
            if ((this.ProductClassSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassSearchCompleted(this, new ProductClassSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This four-argument ProductClassList is the first of three C# overloads. It alone uses
        /// the plain ProductClassList message and element names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassList(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, string strDealerCode) {
            // The name string "ProductClassList" picks this overload's metadata, because the other
            // overloads are registered under their MessageName values.
            object[] results = this.Invoke("ProductClassList", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassListAsync(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, string strDealerCode) {
            this.ProductClassListAsync(iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The Async pair keeps the plain name. The other overloads' Async methods carry a numeric
        /// suffix instead.
        /// </summary>
        public void ProductClassListAsync(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, string strDealerCode, object userState) {
            if ((this.ProductClassListOperationCompleted == null)) {
                this.ProductClassListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassListOperationCompleted);
            }
            this.InvokeAsync("ProductClassList", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        strDealerCode}, this.ProductClassListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassListCompleted, which is separate from the events of the two other
        /// overloads.
        /// </summary>
        private void OnProductClassListOperationCompleted(object arg) {
            if ((this.ProductClassListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassListCompleted(this, new ProductClassListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName gives this overload the unique name ProductClassList1 within the proxy. The
        /// SOAP action, request element and response element are set separately to
        /// ProductClassList02.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductClassList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList02", RequestElementName="ProductClassList02", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductClassList02Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductClassList02Result")]
        public System.Data.DataSet ProductClassList(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, string strDealerCode) {
            // Invoke is called with the MessageName, not the C# method name. For example,
            // ProductClassList(1, false, 3, 4, "D01") resolves by argument count to this overload
            // and sends a ProductClassList02 element that also holds iConnectionTypeID 4.
            object[] results = this.Invoke("ProductClassList1", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        iConnectionTypeID,
                        strDealerCode});
            // The result is read from the ProductClassList02Result element, as named by the return
            // attribute above.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Named after the message name so that each overload has its own Async methods, callback
        /// field and event.
        /// </summary>
        public void ProductClassList1Async(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, string strDealerCode) {
            this.ProductClassList1Async(iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses the ProductClassList1 callback field, so completions are not confused with those of
        /// the four- or six-argument overloads.
        /// </summary>
        public void ProductClassList1Async(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, string strDealerCode, object userState) {
            if ((this.ProductClassList1OperationCompleted == null)) {
                this.ProductClassList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassList1OperationCompleted);
            }
            this.InvokeAsync("ProductClassList1", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        iConnectionTypeID,
                        strDealerCode}, this.ProductClassList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassList1CompletedEvent. Its name carries an Event suffix, unlike the
        /// security events earlier in the class.
        /// </summary>
        private void OnProductClassList1OperationCompleted(object arg) {
            if ((this.ProductClassList1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassList1CompletedEvent?.Invoke(this, new ProductClassList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName ProductClassList2 separates this six-argument overload. Its wire names use
        /// ProductClassList03.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="ProductClassList2")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList03", RequestElementName="ProductClassList03", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ProductClassList03Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ProductClassList03Result")]
        public System.Data.DataSet ProductClassList(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, int OrderingField, string strDealerCode) {
            // OrderingField is sent as its own element between iConnectionTypeID and
            // strDealerCode. Changing the array order would put values under the wrong element
            // names.
            object[] results = this.Invoke("ProductClassList2", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        iConnectionTypeID,
                        OrderingField,
                        strDealerCode});
            // The DataSet comes from the ProductClassList03Result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassList2Async(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, int OrderingField, string strDealerCode) {
            this.ProductClassList2Async(iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, OrderingField, strDealerCode, null);
        }
        
        /// <summary>
        /// The callback field and event are specific to ProductClassList2, matching the message
        /// name passed to InvokeAsync.
        /// </summary>
        public void ProductClassList2Async(int iProductClassID, bool bIsConnectableOnly, int iProductTypeID, int iConnectionTypeID, int OrderingField, string strDealerCode, object userState) {
            if ((this.ProductClassList2OperationCompleted == null)) {
                this.ProductClassList2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassList2OperationCompleted);
            }
            this.InvokeAsync("ProductClassList2", new object[] {
                        iProductClassID,
                        bIsConnectableOnly,
                        iProductTypeID,
                        iConnectionTypeID,
                        OrderingField,
                        strDealerCode}, this.ProductClassList2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassList2CompletedEvent on the context that was captured when the call
        /// started.
        /// </summary>
        private void OnProductClassList2OperationCompleted(object arg) {
            if ((this.ProductClassList2CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassList2CompletedEvent?.Invoke(this, new ProductClassList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A single product class id and a dealer code. The whole reply comes back as one DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassListWithLookupData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassListWithLookupData(int iProductClassID, string strDealerCode) {
            object[] results = this.Invoke("ProductClassListWithLookupData", new object[] {
                        iProductClassID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassListWithLookupDataAsync(int iProductClassID, string strDealerCode) {
            this.ProductClassListWithLookupDataAsync(iProductClassID, strDealerCode, null);
        }
        
        /// <summary>
        /// Follows the shared pattern: lazy callback, then InvokeAsync with the caller's userState.
        /// </summary>
        public void ProductClassListWithLookupDataAsync(int iProductClassID, string strDealerCode, object userState) {
            if ((this.ProductClassListWithLookupDataOperationCompleted == null)) {
                this.ProductClassListWithLookupDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassListWithLookupDataOperationCompleted);
            }
            this.InvokeAsync("ProductClassListWithLookupData", new object[] {
                        iProductClassID,
                        strDealerCode}, this.ProductClassListWithLookupDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassListWithLookupDataCompletedEvent. With no subscribers, the result is
        /// dropped.
        /// </summary>
        private void OnProductClassListWithLookupDataOperationCompleted(object arg) {
            if ((this.ProductClassListWithLookupDataCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassListWithLookupDataCompletedEvent?.Invoke(this, new ProductClassListWithLookupDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Like ProductTypeSave, this returns a DataSet rather than a bool.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is sent as a diffgram with each row's state, as in the other save calls.
            object[] results = this.Invoke("ProductClassSave", new object[] {
                        dsChanges,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductClassSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet reference is held until the request is written, so it should not be edited
        /// while the call is pending.
        /// </summary>
        public void ProductClassSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductClassSaveOperationCompleted == null)) {
                this.ProductClassSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassSaveOperationCompleted);
            }
            this.InvokeAsync("ProductClassSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductClassSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the returned DataSet through ProductClassSaveCompletedEvent.
        /// </summary>
        private void OnProductClassSaveOperationCompleted(object arg) {
            if ((this.ProductClassSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassSaveCompletedEvent?.Invoke(this, new ProductClassSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends ProductClassID and strDealerCode and returns a DataSet from the wrapped result
        /// element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassCountryTaxGroup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassCountryTaxGroup(int ProductClassID, string strDealerCode) {
            object[] results = this.Invoke("ProductClassCountryTaxGroup", new object[] {
                        ProductClassID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassCountryTaxGroupAsync(int ProductClassID, string strDealerCode) {
            this.ProductClassCountryTaxGroupAsync(ProductClassID, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses its own callback field, created on first use and reused afterwards.
        /// </summary>
        public void ProductClassCountryTaxGroupAsync(int ProductClassID, string strDealerCode, object userState) {
            if ((this.ProductClassCountryTaxGroupOperationCompleted == null)) {
                this.ProductClassCountryTaxGroupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassCountryTaxGroupOperationCompleted);
            }
            this.InvokeAsync("ProductClassCountryTaxGroup", new object[] {
                        ProductClassID,
                        strDealerCode}, this.ProductClassCountryTaxGroupOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassCountryTaxGroupCompletedEvent on the captured context, with the
        /// DataSet or error from the call.
        /// </summary>
        private void OnProductClassCountryTaxGroupOperationCompleted(object arg) {
            if ((this.ProductClassCountryTaxGroupCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassCountryTaxGroupCompletedEvent?.Invoke(this, new ProductClassCountryTaxGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
