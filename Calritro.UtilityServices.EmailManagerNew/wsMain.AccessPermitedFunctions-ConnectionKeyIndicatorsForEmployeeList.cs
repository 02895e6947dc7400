/*
 * Calls the operations of one SOAP web service over HTTP and returns their replies as a DataSet,
 * byte array, bool or string. Each operation has a blocking method and a pair of Async methods.
 * The blocking method packs its arguments into an object array for Invoke and casts the first
 * reply element. The Async methods start the same request through InvokeAsync and report back
 * through a per-operation callback and completion event. Each callback delegate is stored in a
 * field on first use and reused by later calls on the same proxy. ServiceUtility.MainService
 * returns an instance whose Url is the base address plus "wsMain.asmx", and that is where these
 * requests are posted.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedFunctions", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccessPermitedFunctions(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Invoke finds this method's SoapDocumentMethod attribute by the name given, so the
            // string must match the method name exactly. The array order must follow the parameter
            // list, because each element is written as the parameter in the same position. For
            // arguments (3, 1, 42, code), the wrapped request element holds FunctionID 3,
            // ApplicationID 1, EmployeeID 42 and then the dealer code.
            object[] results = this.Invoke("AccessPermitedFunctions", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode});
            // Invoke returns the reply values with the return value first, so results[0] holds the
            // DataSet. A SOAP fault from the server is raised by Invoke as a SoapException, so
            // this line is reached only for a normal reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AccessPermitedFunctionsAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Passing null as userState means the completion event cannot tell this call apart
            // from another pending AccessPermitedFunctions call by its UserState.
            this.AccessPermitedFunctionsAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AccessPermitedFunctionsAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode, object userState) {
            // The callback delegate is built once per proxy and kept in the field, so repeated
            // async calls share one delegate instead of creating a new one each time.
            if ((this.AccessPermitedFunctionsOperationCompleted == null)) {
                this.AccessPermitedFunctionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccessPermitedFunctionsOperationCompleted);
            }
            // InvokeAsync returns at once. The reply, error or cancellation later reaches
            // OnAccessPermitedFunctionsOperationCompleted, posted through the synchronization
            // context that was current when this call was made.
            this.InvokeAsync("AccessPermitedFunctions", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode}, this.AccessPermitedFunctionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the InvokeCompletedEventArgs that InvokeAsync produced and rewraps it as this
        /// operation's own event args type.
        /// </summary>
        private void OnAccessPermitedFunctionsOperationCompleted(object arg) {
            // With no subscriber to AccessPermitedFunctionsCompleted, the reply and any error from
            // the call are dropped without notice.
            if ((this.AccessPermitedFunctionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged, so a subscriber
                // has to look at Error and Cancelled to learn whether the call failed.
                this.AccessPermitedFunctionsCompleted(this, new AccessPermitedFunctionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleWizard", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DataForLoadSaleWizard(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Sends the same four arguments, in the same order, as AccessPermitedFunctions. Only
            // the operation name differs, so the server runs a different operation on identical
            // input.
            object[] results = this.Invoke("DataForLoadSaleWizard", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode});
            // The first reply element is cast to DataSet, matching the return type this method
            // declares.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DataForLoadSaleWizardAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode) {
            // Forwards to the five-argument overload with a null userState, like every shorter
            // Async overload here.
            this.DataForLoadSaleWizardAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataForLoadSaleWizardAsync(int FunctionID, int ApplicationID, int EmployeeID, string strDealerCode, object userState) {
            // This check fills the callback field on the first DataForLoadSaleWizardAsync call
            // only; later calls find it already set.
            if ((this.DataForLoadSaleWizardOperationCompleted == null)) {
                this.DataForLoadSaleWizardOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataForLoadSaleWizardOperationCompleted);
            }
            // The argument array mirrors the one in the blocking DataForLoadSaleWizard, so both
            // paths put the same request on the wire.
            this.InvokeAsync("DataForLoadSaleWizard", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        strDealerCode}, this.DataForLoadSaleWizardOperationCompleted, userState);
        }
        
        private void OnDataForLoadSaleWizardOperationCompleted(object arg) {
            // The event is checked for subscribers before the args are cast, so a call with nobody
            // listening does no further work.
            if ((this.DataForLoadSaleWizardCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DataForLoadSaleWizardCompleted(this, new DataForLoadSaleWizardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DataForLoadSaleByteList(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode) {
            // Eight arguments are sent in declared order. bVirtual is written as an XML boolean
            // (true or false), and the ints as decimal text.
            object[] results = this.Invoke("DataForLoadSaleByteList", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        channelID,
                        bVirtual,
                        WelsaNoSupplierID,
                        SiteID,
                        strDealerCode});
            // The reply element is declared base64Binary, so the serializer decodes its text into
            // bytes before it reaches results[0]. A reply text of "AQID" arrives as the three
            // bytes 1, 2, 3.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void DataForLoadSaleByteListAsync(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode) {
            // The eight operation arguments are forwarded unchanged; only the trailing null
            // userState is added.
            this.DataForLoadSaleByteListAsync(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataForLoadSaleByteListAsync(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode, object userState) {
            // Each operation has its own callback field, so starting DataForLoadSaleByteListAsync
            // does not touch the delegates of the other operations.
            if ((this.DataForLoadSaleByteListOperationCompleted == null)) {
                this.DataForLoadSaleByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataForLoadSaleByteListOperationCompleted);
            }
            // The order here must stay the same as in the blocking DataForLoadSaleByteList. Both
            // build the request from an array by position, not by name.
            this.InvokeAsync("DataForLoadSaleByteList", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        channelID,
                        bVirtual,
                        WelsaNoSupplierID,
                        SiteID,
                        strDealerCode}, this.DataForLoadSaleByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when DataForLoadSaleByteListAsync was called, not on a
        /// thread of its own choosing.
        /// </summary>
        private void OnDataForLoadSaleByteListOperationCompleted(object arg) {
            if ((this.DataForLoadSaleByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The decoded byte array travels inside invokeArgs.Results and is not read or
                // copied by this handler.
                this.DataForLoadSaleByteListCompleted(this, new DataForLoadSaleByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DataForLoadSale(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode) {
            // Takes the same eight arguments as DataForLoadSaleByteList but asks for the reply as
            // a DataSet. The serializer rebuilds that DataSet from the schema and rows carried in
            // the response, not from base64 bytes.
            object[] results = this.Invoke("DataForLoadSale", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        channelID,
                        bVirtual,
                        WelsaNoSupplierID,
                        SiteID,
                        strDealerCode});
            // A DataSet is returned as the serializer produced it; no tables or rows are checked
            // here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DataForLoadSaleAsync(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode) {
            // The null added here becomes the UserState later seen by DataForLoadSaleCompleted
            // subscribers.
            this.DataForLoadSaleAsync(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataForLoadSaleAsync(int FunctionID, int ApplicationID, int EmployeeID, int channelID, bool bVirtual, int WelsaNoSupplierID, int SiteID, string strDealerCode, object userState) {
            if ((this.DataForLoadSaleOperationCompleted == null)) {
                // The stored delegate points at OnDataForLoadSaleOperationCompleted on this same
                // proxy instance, which keeps the proxy reachable while it is stored.
                this.DataForLoadSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataForLoadSaleOperationCompleted);
            }
            // The operation name passed to InvokeAsync must match the blocking method's name,
            // because the same attribute lookup by name applies.
            this.InvokeAsync("DataForLoadSale", new object[] {
                        FunctionID,
                        ApplicationID,
                        EmployeeID,
                        channelID,
                        bVirtual,
                        WelsaNoSupplierID,
                        SiteID,
                        strDealerCode}, this.DataForLoadSaleOperationCompleted, userState);
        }
        
        private void OnDataForLoadSaleOperationCompleted(object arg) {
            // Both the normal reply and a failed call go through this one check, so a subscriber
            // sees successes and errors through a single event.
            if ((this.DataForLoadSaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DataForLoadSaleCompleted(this, new DataForLoadSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleCommonByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DataForLoadSaleCommonByteList(string strDealerCode) {
            // Only the dealer code is sent, so the wrapped request element has a single
            // strDealerCode child.
            object[] results = this.Invoke("DataForLoadSaleCommonByteList", new object[] {
                        strDealerCode});
            // As with DataForLoadSaleByteList, the base64 reply text is already decoded into a
            // byte array by the time it is cast here.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void DataForLoadSaleCommonByteListAsync(string strDealerCode) {
            // Forwards to the two-argument overload with a null userState.
            this.DataForLoadSaleCommonByteListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataForLoadSaleCommonByteListAsync(string strDealerCode, object userState) {
            // Filled lazily, like the other callback fields, so the first async call pays the
            // small cost of creating the delegate.
            if ((this.DataForLoadSaleCommonByteListOperationCompleted == null)) {
                this.DataForLoadSaleCommonByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataForLoadSaleCommonByteListOperationCompleted);
            }
            // A one-element array, because the operation takes only strDealerCode.
            this.InvokeAsync("DataForLoadSaleCommonByteList", new object[] {
                        strDealerCode}, this.DataForLoadSaleCommonByteListOperationCompleted, userState);
        }
        
        private void OnDataForLoadSaleCommonByteListOperationCompleted(object arg) {
            // Events raised here belong to DataForLoadSaleCommonByteListCompleted only, even when
            // several operations are in flight on the same proxy.
            if ((this.DataForLoadSaleCommonByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DataForLoadSaleCommonByteListCompleted(this, new DataForLoadSaleCommonByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleCommon", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DataForLoadSaleCommon(string strDealerCode) {
            // This is the DataSet counterpart of DataForLoadSaleCommonByteList: the same single
            // argument, with the reply rebuilt as tables instead of returned as raw bytes.
            object[] results = this.Invoke("DataForLoadSaleCommon", new object[] {
                        strDealerCode});
            // A null first element would pass through this cast as a null DataSet rather than
            // throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DataForLoadSaleCommonAsync(string strDealerCode) {
            // Forwards with a null userState, so concurrent DataForLoadSaleCommonAsync calls share
            // the same UserState value.
            this.DataForLoadSaleCommonAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataForLoadSaleCommonAsync(string strDealerCode, object userState) {
            if ((this.DataForLoadSaleCommonOperationCompleted == null)) {
                this.DataForLoadSaleCommonOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataForLoadSaleCommonOperationCompleted);
            }
            // The request is queued and this method returns; nothing is returned to the caller
            // until the completion event fires.
            this.InvokeAsync("DataForLoadSaleCommon", new object[] {
                        strDealerCode}, this.DataForLoadSaleCommonOperationCompleted, userState);
        }
        
        private void OnDataForLoadSaleCommonOperationCompleted(object arg) {
            // The event args cast assumes arg always comes from InvokeAsync, which is the only
            // place this callback is registered.
            if ((this.DataForLoadSaleCommonCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DataForLoadSaleCommonCompleted(this, new DataForLoadSaleCommonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsUserNameExist", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool IsUserNameExist(int EmployeeID, string UserName, string strDealerCode) {
            // EmployeeID, UserName and strDealerCode are sent in that order. The two strings are
            // sent as element text with no trimming or case change by this method.
            object[] results = this.Invoke("IsUserNameExist", new object[] {
                        EmployeeID,
                        UserName,
                        strDealerCode});
            // The reply element is read as an XML boolean and unboxed here, so the cast matches
            // the bool the operation declares.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void IsUserNameExistAsync(int EmployeeID, string UserName, string strDealerCode) {
            // Forwards the three arguments and a null userState.
            this.IsUserNameExistAsync(EmployeeID, UserName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IsUserNameExistAsync(int EmployeeID, string UserName, string strDealerCode, object userState) {
            // The first IsUserNameExistAsync call on a proxy creates this delegate, and every
            // later one reuses it.
            if ((this.IsUserNameExistOperationCompleted == null)) {
                this.IsUserNameExistOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIsUserNameExistOperationCompleted);
            }
            // The arguments keep the same order as in the blocking IsUserNameExist, so the server
            // sees identical requests from both paths.
            this.InvokeAsync("IsUserNameExist", new object[] {
                        EmployeeID,
                        UserName,
                        strDealerCode}, this.IsUserNameExistOperationCompleted, userState);
        }
        
        private void OnIsUserNameExistOperationCompleted(object arg) {
            // A bool result, like any other, reaches the subscriber boxed inside Results; the
            // handler does not unpack it.
            if ((this.IsUserNameExistCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.IsUserNameExistCompleted(this, new IsUserNameExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListEmployeeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListEmployeeList(int EmployeeID, string strDealerCode) {
            // Two arguments, the employee id first and the dealer code last, sent in that order.
            object[] results = this.Invoke("ListEmployeeList", new object[] {
                        EmployeeID,
                        strDealerCode});
            // The DataSet comes back exactly as deserialized; an empty result is a DataSet with no
            // rows, not an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListEmployeeListAsync(int EmployeeID, string strDealerCode) {
            this.ListEmployeeListAsync(EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListEmployeeListAsync(int EmployeeID, string strDealerCode, object userState) {
            // Only ListEmployeeList completions use this field, so it is kept separate from the
            // other operations' callbacks.
            if ((this.ListEmployeeListOperationCompleted == null)) {
                this.ListEmployeeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListEmployeeListOperationCompleted);
            }
            // InvokeAsync gets the same two-element array that the blocking ListEmployeeList
            // builds.
            this.InvokeAsync("ListEmployeeList", new object[] {
                        EmployeeID,
                        strDealerCode}, this.ListEmployeeListOperationCompleted, userState);
        }
        
        private void OnListEmployeeListOperationCompleted(object arg) {
            if ((this.ListEmployeeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Cancelled through, so a subscriber can tell a cancelled call apart from a
                // failed one.
                this.ListEmployeeListCompleted(this, new ListEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCutomerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCutomerList(bool bApproved, bool bActive, int iCustomerCategoryID, int iAccountManagerID, string strDealerCode) {
            // The operation name string must match this method's name letter for letter, spelling
            // included, or Invoke cannot find the method's SOAP settings. Five arguments are sent:
            // two flags, two ids and the dealer code.
            object[] results = this.Invoke("ListCutomerList", new object[] {
                        bApproved,
                        bActive,
                        iCustomerCategoryID,
                        iAccountManagerID,
                        strDealerCode});
            // The reply DataSet is returned as-is; the filter arguments are not re-applied to it
            // here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCutomerListAsync(bool bApproved, bool bActive, int iCustomerCategoryID, int iAccountManagerID, string strDealerCode) {
            // All five filters are forwarded unchanged, with a null userState added.
            this.ListCutomerListAsync(bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCutomerListAsync(bool bApproved, bool bActive, int iCustomerCategoryID, int iAccountManagerID, string strDealerCode, object userState) {
            // Set once on this proxy, then reused for every later ListCutomerListAsync call.
            if ((this.ListCutomerListOperationCompleted == null)) {
                this.ListCutomerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCutomerListOperationCompleted);
            }
            // bApproved and bActive are written before the two ids, in declared order. Swapping
            // the two bools would still compile, but each value would be sent under the other's
            // element.
            this.InvokeAsync("ListCutomerList", new object[] {
                        bApproved,
                        bActive,
                        iCustomerCategoryID,
                        iAccountManagerID,
                        strDealerCode}, this.ListCutomerListOperationCompleted, userState);
        }
        
        private void OnListCutomerListOperationCompleted(object arg) {
            if ((this.ListCutomerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // ListCutomerListCompleted receives the same Results array that a blocking call
                // would have unpacked with results[0].
                this.ListCutomerListCompleted(this, new ListCutomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateDistributerEmployeeByVal", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string ValidateDistributerEmployeeByVal(string strDealerCode, string strLoginName, string strPassword) {
            // The arguments go in the order dealer code, login name, password. Every other
            // multi-argument operation here puts strDealerCode last instead.
            object[] results = this.Invoke("ValidateDistributerEmployeeByVal", new object[] {
                        strDealerCode,
                        strLoginName,
                        strPassword});
            // The reply text is returned unchanged; this method gives no meaning to its contents.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void ValidateDistributerEmployeeByValAsync(string strDealerCode, string strLoginName, string strPassword) {
            // Forwards the three strings in the same order and adds a null userState.
            this.ValidateDistributerEmployeeByValAsync(strDealerCode, strLoginName, strPassword, null);
        }
        
        /// <remarks/>
        public void ValidateDistributerEmployeeByValAsync(string strDealerCode, string strLoginName, string strPassword, object userState) {
            if ((this.ValidateDistributerEmployeeByValOperationCompleted == null)) {
                this.ValidateDistributerEmployeeByValOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateDistributerEmployeeByValOperationCompleted);
            }
            // Keeps the same dealer-code-first order as the blocking
            // ValidateDistributerEmployeeByVal, so the server gets the same request from both
            // paths.
            this.InvokeAsync("ValidateDistributerEmployeeByVal", new object[] {
                        strDealerCode,
                        strLoginName,
                        strPassword}, this.ValidateDistributerEmployeeByValOperationCompleted, userState);
        }
        
        private void OnValidateDistributerEmployeeByValOperationCompleted(object arg) {
            if ((this.ValidateDistributerEmployeeByValCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The string reply reaches subscribers inside Results, along with any error from
                // the call.
                this.ValidateDistributerEmployeeByValCompleted(this, new ValidateDistributerEmployeeByValCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderChangeFulfillMentSite", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderChangeFulfillMentSite(int[] SOIDs, int EmployeeID, int NewSiteID, string strDealerCode) {
            // The int array is written as one child element per id inside SOIDs, so {5, 9} sends
            // two int elements. All the ids go to the server in a single request.
            object[] results = this.Invoke("SaleOrderChangeFulfillMentSite", new object[] {
                        SOIDs,
                        EmployeeID,
                        NewSiteID,
                        strDealerCode});
            // One bool comes back for the whole array, so this method cannot tell which of the ids
            // the server acted on.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderChangeFulfillMentSiteAsync(int[] SOIDs, int EmployeeID, int NewSiteID, string strDealerCode) {
            // Forwards the array itself, not a copy, so changes made to SOIDs before the request
            // is written may be what gets sent.
            this.SaleOrderChangeFulfillMentSiteAsync(SOIDs, EmployeeID, NewSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderChangeFulfillMentSiteAsync(int[] SOIDs, int EmployeeID, int NewSiteID, string strDealerCode, object userState) {
            if ((this.SaleOrderChangeFulfillMentSiteOperationCompleted == null)) {
                this.SaleOrderChangeFulfillMentSiteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderChangeFulfillMentSiteOperationCompleted);
            }
            // The array is placed as the first element, matching the blocking
            // SaleOrderChangeFulfillMentSite.
            this.InvokeAsync("SaleOrderChangeFulfillMentSite", new object[] {
                        SOIDs,
                        EmployeeID,
                        NewSiteID,
                        strDealerCode}, this.SaleOrderChangeFulfillMentSiteOperationCompleted, userState);
        }
        
        private void OnSaleOrderChangeFulfillMentSiteOperationCompleted(object arg) {
            if ((this.SaleOrderChangeFulfillMentSiteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderChangeFulfillMentSiteCompleted(this, new SaleOrderChangeFulfillMentSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForCompanyList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsForCompanyList(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // dtDateFor is written as an xsd:dateTime, and its Kind decides the zone suffix: a Utc
            // value ends in Z, a Local one carries the machine's offset, and an Unspecified one
            // carries none. The server may read the same date differently depending on the Kind.
            object[] results = this.Invoke("ConnectionKeyIndicatorsForCompanyList", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode});
            // The DataSet reply is returned without any date conversion on this side.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForCompanyListAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode) {
            // Forwards the date and the three other arguments with a null userState.
            this.ConnectionKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForCompanyListAsync(System.DateTime dtDateFor, int intChannelID, int LoggingEmpID, string strDealerCode, object userState) {
            if ((this.ConnectionKeyIndicatorsForCompanyListOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsForCompanyListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsForCompanyListOperationCompleted);
            }
            // The DateTime is boxed into the array here and serialized later, under the same Kind
            // rules as the blocking call.
            this.InvokeAsync("ConnectionKeyIndicatorsForCompanyList", new object[] {
                        dtDateFor,
                        intChannelID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsForCompanyListOperationCompleted, userState);
        }
        
        private void OnConnectionKeyIndicatorsForCompanyListOperationCompleted(object arg) {
            if ((this.ConnectionKeyIndicatorsForCompanyListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionKeyIndicatorsForCompanyListCompleted(this, new ConnectionKeyIndicatorsForCompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForSiteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsForSiteList(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            // Adds intSiteID between the channel and the logging employee, compared with
            // ConnectionKeyIndicatorsForCompanyList. The five arguments are sent in this order.
            object[] results = this.Invoke("ConnectionKeyIndicatorsForSiteList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode});
            // The reply is cast the same way as in the company-level operation above.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForSiteListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            this.ConnectionKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForSiteListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode, object userState) {
            // This field is separate from the company-level callback field, so the two operations
            // can be in flight on one proxy together.
            if ((this.ConnectionKeyIndicatorsForSiteListOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsForSiteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsForSiteListOperationCompleted);
            }
            // Five elements in the same order as the blocking ConnectionKeyIndicatorsForSiteList.
            this.InvokeAsync("ConnectionKeyIndicatorsForSiteList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsForSiteListOperationCompleted, userState);
        }
        
        private void OnConnectionKeyIndicatorsForSiteListOperationCompleted(object arg) {
            if ((this.ConnectionKeyIndicatorsForSiteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionKeyIndicatorsForSiteListCompleted(this, new ConnectionKeyIndicatorsForSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForAccountManagementList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsForAccountManagementList(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            // Takes the same five arguments as ConnectionKeyIndicatorsForSiteList but names a
            // different server operation.
            object[] results = this.Invoke("ConnectionKeyIndicatorsForAccountManagementList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode});
            // The returned DataSet is whatever the server sent for this operation; no columns are
            // checked on this side.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForAccountManagementListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode) {
            this.ConnectionKeyIndicatorsForAccountManagementListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForAccountManagementListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int LoggingEmpID, string strDealerCode, object userState) {
            if ((this.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsForAccountManagementListOperationCompleted);
            }
            // The argument order must match the blocking method, because the request is built by
            // position for both.
            this.InvokeAsync("ConnectionKeyIndicatorsForAccountManagementList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted, userState);
        }
        
        private void OnConnectionKeyIndicatorsForAccountManagementListOperationCompleted(object arg) {
            if ((this.ConnectionKeyIndicatorsForAccountManagementListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionKeyIndicatorsForAccountManagementListCompleted(this, new ConnectionKeyIndicatorsForAccountManagementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForEmployeeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionKeyIndicatorsForEmployeeList(System.DateTime dtDateFor, int intChannelID, int intSiteID, int intEmployeeID, int LoggingEmpID, string strDealerCode) {
            // Six arguments are sent. intEmployeeID and LoggingEmpID are both ints sent in that
            // order, so swapping them compiles but sends each value under the other's element.
            object[] results = this.Invoke("ConnectionKeyIndicatorsForEmployeeList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        intEmployeeID,
                        LoggingEmpID,
                        strDealerCode});
            // As with the other DataSet operations, a SOAP fault is raised by Invoke before this
            // cast runs.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForEmployeeListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int intEmployeeID, int LoggingEmpID, string strDealerCode) {
            // Forwards all six arguments and a null userState.
            this.ConnectionKeyIndicatorsForEmployeeListAsync(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionKeyIndicatorsForEmployeeListAsync(System.DateTime dtDateFor, int intChannelID, int intSiteID, int intEmployeeID, int LoggingEmpID, string strDealerCode, object userState) {
            // The delegate is created on the first ConnectionKeyIndicatorsForEmployeeListAsync
            // call and kept for the life of the proxy.
            if ((this.ConnectionKeyIndicatorsForEmployeeListOperationCompleted == null)) {
                this.ConnectionKeyIndicatorsForEmployeeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionKeyIndicatorsForEmployeeListOperationCompleted);
            }
            // Same six-element order as the blocking call.
            this.InvokeAsync("ConnectionKeyIndicatorsForEmployeeList", new object[] {
                        dtDateFor,
                        intChannelID,
                        intSiteID,
                        intEmployeeID,
                        LoggingEmpID,
                        strDealerCode}, this.ConnectionKeyIndicatorsForEmployeeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Like every completion handler here, it raises its event only when a subscriber exists,
        /// and otherwise discards both the reply and any error.
        /// </summary>
        private void OnConnectionKeyIndicatorsForEmployeeListOperationCompleted(object arg) {
            if ((this.ConnectionKeyIndicatorsForEmployeeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionKeyIndicatorsForEmployeeListCompleted(this, new ConnectionKeyIndicatorsForEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
