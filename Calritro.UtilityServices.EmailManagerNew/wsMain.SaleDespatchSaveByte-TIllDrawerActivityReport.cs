/*
 * Gives callers typed methods for operations of a remote SOAP web service, each offered as a
 * blocking call and as an event-based asynchronous call. A blocking method packs its arguments
 * into an object array in signature order, hands it to the inherited Invoke, and casts the array
 * that comes back: element 0 is the return value and any later elements are the updated ref
 * parameters. An asynchronous method forwards to an overload taking userState. That overload
 * creates a per-operation SendOrPostCallback on first use, starts InvokeAsync, and later raises
 * the matching Completed event with the results, error, cancellation flag and user state.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Each event in this group is an ordinary instance event on the proxy. A handler attached
        /// on one wsMain object is not notified by any other instance, and it stays referenced
        /// until it is removed.
        /// </summary>
        public event CreditTermListCompletedEventHandler CreditTermListCompleted;
        
        public event AcceleratorListCompletedEventHandler AcceleratorListCompleted;
        
        public event AcceleratorListForNetworkCompletedEventHandler AcceleratorListForNetworkCompleted;
        
        public event AcceleratorSaveCompletedEventHandler AcceleratorSaveCompleted;
        
        public event AcceleratorWithNetworkCompletedEventHandler AcceleratorWithNetworkCompleted;
        
        public event AcceleratorNameValidationCompletedEventHandler AcceleratorNameValidationCompleted;
        
        public event CreateProductInforDatasetCompletedEventHandler CreateProductInforDatasetCompleted;
        
        /// <summary>
        /// Wrapped document-literal binding: all arguments become child elements of one element
        /// named after the operation, and the reply is unwrapped the same way. The action string
        /// and both namespaces have to agree with what the service publishes, or the service will
        /// not recognise the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDespatchSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsChangesByt, ref int DespatchID, ref bool IsSucssesfull, int TypeOfDespatch, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsConnectByt, ref string sError, int SiteID, int EmployeeID, string strDealerCode) {
            // The three ref values are sent in the request as well as read back, so whatever
            // DespatchID, IsSucssesfull and sError hold on entry reaches the service. Both byte
            // arrays travel as base64 text because of their XmlElement attribute.
            object[] results = this.Invoke("SaleDespatchSaveByte", new object[] {
                        dsChangesByt,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnectByt,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // Invoke puts the return value first and then every ref parameter in declaration
            // order, so index 1 is DespatchID, 2 is IsSucssesfull and 3 is sError. Adding or
            // reordering a ref parameter in the signature shifts all of these indexes.
            DespatchID = ((int)(results[1]));
            IsSucssesfull = ((bool)(results[2]));
            // These writes happen only after Invoke returns normally. If Invoke throws, for
            // example on a SOAP fault, the caller's DespatchID, IsSucssesfull and sError keep the
            // values they had before the call.
            sError = ((string)(results[3]));
            // A reference cast of a null element succeeds, so an empty return element gives the
            // caller a null DataSet rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null user state. The Completed handler then receives null UserState and
        /// has no value to tell apart overlapping calls started this way.
        /// </summary>
        public void SaleDespatchSaveByteAsync(byte[] dsChangesByt, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, byte[] dsConnectByt, string sError, int SiteID, int EmployeeID, string strDealerCode) {
            this.SaleDespatchSaveByteAsync(dsChangesByt, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnectByt, sError, SiteID, EmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The ref parameters of the blocking form are plain values here. The updated DespatchID,
        /// IsSucssesfull and sError exist only in the Results of the Completed event, never in the
        /// caller's variables.
        /// </summary>
        public void SaleDespatchSaveByteAsync(byte[] dsChangesByt, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, byte[] dsConnectByt, string sError, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            // The callback delegate is built on first use and then reused by every later
            // asynchronous call of this operation on the same instance, rather than allocating a
            // new delegate per call.
            if ((this.SaleDespatchSaveByteOperationCompleted == null)) {
                this.SaleDespatchSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchSaveByteOperationCompleted);
            }
            // InvokeAsync returns at once and runs the exchange in the background. The completion
            // is posted through the synchronization context current at this call, so in a Windows
            // Forms app the handler runs on the UI thread.
            this.InvokeAsync("SaleDespatchSaveByte", new object[] {
                        dsChangesByt,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnectByt,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.SaleDespatchSaveByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the exchange ends and turns the general InvokeCompletedEventArgs into the
        /// operation's own args type. If no handler is attached at that moment, the results and any
        /// error are dropped without notice.
        /// </summary>
        private void OnSaleDespatchSaveByteOperationCompleted(object arg) {
            if ((this.SaleDespatchSaveByteCompleted != null)) {
                // The cast holds because InvokeAsync hands this callback an
                // InvokeCompletedEventArgs. Its Results array has the same layout as the blocking
                // call's, with the DataSet at index 0 and the ref values at 1 to 3.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled pass through unchanged, so a handler must look at them
                // before relying on the results.
                this.SaleDespatchSaveByteCompleted(this, new SaleDespatchSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// There are no ref parameters, so the reply carries only the DataSet and results holds
        /// just that one element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCustomerActualKitFundBalance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CheckCustomerActualKitFundBalance(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode) {
            // The two decimal amounts are written as xs:decimal, which keeps their exact value
            // instead of a binary floating-point approximation.
            object[] results = this.Invoke("CheckCustomerActualKitFundBalance", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        KitFundAmount,
                        KitFundDiscount,
                        strDealerCode});
            // Element 0 is the only element. The DataSet is returned as deserialized, or null if
            // the reply held nothing for it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Supplies null for userState and passes every other argument through untouched.
        /// </summary>
        public void CheckCustomerActualKitFundBalanceAsync(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode) {
            this.CheckCustomerActualKitFundBalanceAsync(iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode, null);
        }
        
        /// <summary>
        /// Takes the same five values as the blocking call. The DataSet arrives later through
        /// CheckCustomerActualKitFundBalanceCompleted instead of as a return value.
        /// </summary>
        public void CheckCustomerActualKitFundBalanceAsync(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode, object userState) {
            if ((this.CheckCustomerActualKitFundBalanceOperationCompleted == null)) {
                // Runs only on the first asynchronous call on this instance; after that the null
                // check is false and this assignment is skipped.
                this.CheckCustomerActualKitFundBalanceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckCustomerActualKitFundBalanceOperationCompleted);
            }
            // This array mirrors the blocking call's array element for element, so both forms send
            // an identical request body.
            this.InvokeAsync("CheckCustomerActualKitFundBalance", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        KitFundAmount,
                        KitFundDiscount,
                        strDealerCode}, this.CheckCustomerActualKitFundBalanceOperationCompleted, userState);
        }
        
        private void OnCheckCustomerActualKitFundBalanceOperationCompleted(object arg) {
            if ((this.CheckCustomerActualKitFundBalanceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The userState given to the asynchronous call comes back here unchanged. A
                // handler uses it to match this completion to the call that started it.
                this.CheckCustomerActualKitFundBalanceCompleted(this, new CheckCustomerActualKitFundBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Ten parameters mixing filters and a date range all travel inside the wrapper element.
        /// There are no ref parameters, so only a DataSet comes back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/KitFundReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet KitFundReport(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode) {
            // The array order must mirror the parameter list, since each position is matched to
            // the element named after the parameter in that slot. FromDate and ToDate are written
            // as xs:dateTime, and their DateTimeKind decides whether a zone offset is attached.
            object[] results = this.Invoke("KitFundReport", new object[] {
                        SiteID,
                        EmployeeID,
                        NetWorkID,
                        Status,
                        ConnectionTypeID,
                        FromDate,
                        ToDate,
                        ReportType,
                        ChannelID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes the same ten arguments plus a null user state.
        /// </summary>
        public void KitFundReportAsync(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode) {
            this.KitFundReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode, null);
        }
        
        /// <summary>
        /// Every argument is a value type or a string, so the array captures their values at call
        /// time. Later changes to the caller's variables do not alter the request already started.
        /// </summary>
        public void KitFundReportAsync(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode, object userState) {
            if ((this.KitFundReportOperationCompleted == null)) {
                this.KitFundReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnKitFundReportOperationCompleted);
            }
            // Starts the request and returns. The report is delivered only through
            // KitFundReportCompleted.
            this.InvokeAsync("KitFundReport", new object[] {
                        SiteID,
                        EmployeeID,
                        NetWorkID,
                        Status,
                        ConnectionTypeID,
                        FromDate,
                        ToDate,
                        ReportType,
                        ChannelID,
                        strDealerCode}, this.KitFundReportOperationCompleted, userState);
        }
        
        private void OnKitFundReportOperationCompleted(object arg) {
            // Without a subscriber at completion the finished report is discarded, so attach the
            // handler before calling KitFundReportAsync.
            if ((this.KitFundReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A new args object is built for each completion from the four
                // InvokeCompletedEventArgs fields.
                this.KitFundReportCompleted(this, new KitFundReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A date range and two ids filter this request, and in this signature the dealer code
        /// comes first.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnApprovedDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetUnApprovedDealer(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser) {
            // The dealer code leads this array because positions follow this method's own
            // parameter list, not a layout shared across operations. Swapping entries would put
            // values under the wrong element names.
            object[] results = this.Invoke("GetUnApprovedDealer", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        AccountManagerID,
                        LoggedInUser});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GetUnApprovedDealerAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser) {
            this.GetUnApprovedDealerAsync(strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser, null);
        }
        
        /// <summary>
        /// Same five values as the blocking call, with userState added last for matching the
        /// completion to this call.
        /// </summary>
        public void GetUnApprovedDealerAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser, object userState) {
            if ((this.GetUnApprovedDealerOperationCompleted == null)) {
                this.GetUnApprovedDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetUnApprovedDealerOperationCompleted);
            }
            this.InvokeAsync("GetUnApprovedDealer", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        AccountManagerID,
                        LoggedInUser}, this.GetUnApprovedDealerOperationCompleted, userState);
        }
        
        private void OnGetUnApprovedDealerOperationCompleted(object arg) {
            // Handler presence is checked at completion time, not at call time. A handler attached
            // after GetUnApprovedDealerAsync but before the reply arrives still receives the
            // result.
            if ((this.GetUnApprovedDealerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetUnApprovedDealerCompleted(this, new GetUnApprovedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a bool instead of a DataSet. ApprovalStatus sits after the dealer code in this
        /// signature, and the array below keeps that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateRejectedDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdateRejectedDealer(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus) {
            object[] results = this.Invoke("UpdateRejectedDealer", new object[] {
                        customerID,
                        Comment,
                        ApprovedUser,
                        strDealerCode,
                        ApprovalStatus});
            // Unboxes element 0: this is the service's bool reply, separate from the
            // ApprovalStatus value that was sent.
            return ((bool)(results[0]));
        }
        
        public void UpdateRejectedDealerAsync(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus) {
            this.UpdateRejectedDealerAsync(customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus, null);
        }
        
        /// <summary>
        /// The bool outcome reaches the caller only through the Results of
        /// UpdateRejectedDealerCompleted, not as a return value.
        /// </summary>
        public void UpdateRejectedDealerAsync(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus, object userState) {
            if ((this.UpdateRejectedDealerOperationCompleted == null)) {
                this.UpdateRejectedDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateRejectedDealerOperationCompleted);
            }
            this.InvokeAsync("UpdateRejectedDealer", new object[] {
                        customerID,
                        Comment,
                        ApprovedUser,
                        strDealerCode,
                        ApprovalStatus}, this.UpdateRejectedDealerOperationCompleted, userState);
        }
        
        private void OnUpdateRejectedDealerOperationCompleted(object arg) {
            // The args object is built only when a handler exists, so no allocation happens for
            // completions nobody observes.
            if ((this.UpdateRejectedDealerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateRejectedDealerCompleted(this, new UpdateRejectedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Single-parameter query. Even with one argument, the request still uses the wrapper
        /// element named after the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelApplicationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ChannelApplicationList(string strDealerCode) {
            object[] results = this.Invoke("ChannelApplicationList", new object[] {
                        strDealerCode});
            // The list comes back as the sole result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ChannelApplicationListAsync(string strDealerCode) {
            this.ChannelApplicationListAsync(strDealerCode, null);
        }
        
        public void ChannelApplicationListAsync(string strDealerCode, object userState) {
            if ((this.ChannelApplicationListOperationCompleted == null)) {
                this.ChannelApplicationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChannelApplicationListOperationCompleted);
            }
            this.InvokeAsync("ChannelApplicationList", new object[] {
                        strDealerCode}, this.ChannelApplicationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Rewraps the completion data for ChannelApplicationListCompleted on the context captured
        /// when the call started.
        /// </summary>
        private void OnChannelApplicationListOperationCompleted(object arg) {
            if ((this.ChannelApplicationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ChannelApplicationListCompleted(this, new ChannelApplicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes an id and the dealer code and returns one DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceFileFormatList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InsuranceFileFormatList(int iInsuranceFileFormatID, string strDealerCode) {
            // The int id is serialized as xs:int, so any int value is sent as given, including
            // zero or a negative number.
            object[] results = this.Invoke("InsuranceFileFormatList", new object[] {
                        iInsuranceFileFormatID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void InsuranceFileFormatListAsync(int iInsuranceFileFormatID, string strDealerCode) {
            this.InsuranceFileFormatListAsync(iInsuranceFileFormatID, strDealerCode, null);
        }
        
        public void InsuranceFileFormatListAsync(int iInsuranceFileFormatID, string strDealerCode, object userState) {
            if ((this.InsuranceFileFormatListOperationCompleted == null)) {
                this.InsuranceFileFormatListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInsuranceFileFormatListOperationCompleted);
            }
            this.InvokeAsync("InsuranceFileFormatList", new object[] {
                        iInsuranceFileFormatID,
                        strDealerCode}, this.InsuranceFileFormatListOperationCompleted, userState);
        }
        
        private void OnInsuranceFileFormatListOperationCompleted(object arg) {
            if ((this.InsuranceFileFormatListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed to
                // InsuranceFileFormatListCompletedEventArgs in that order, which is the order its
                // constructor takes them.
                this.InsuranceFileFormatListCompleted(this, new InsuranceFileFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A lookup keyed only by the dealer code; apart from the operation name, it has the same
        /// shape as ChannelApplicationList.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UserGroupTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UserGroupTypeList(string strDealerCode) {
            object[] results = this.Invoke("UserGroupTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void UserGroupTypeListAsync(string strDealerCode) {
            this.UserGroupTypeListAsync(strDealerCode, null);
        }
        
        public void UserGroupTypeListAsync(string strDealerCode, object userState) {
            if ((this.UserGroupTypeListOperationCompleted == null)) {
                this.UserGroupTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUserGroupTypeListOperationCompleted);
            }
            this.InvokeAsync("UserGroupTypeList", new object[] {
                        strDealerCode}, this.UserGroupTypeListOperationCompleted, userState);
        }
        
        private void OnUserGroupTypeListOperationCompleted(object arg) {
            if ((this.UserGroupTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event runs synchronously on the posting context, so a slow handler here
                // delays other work queued on that context.
                this.UserGroupTypeListCompleted(this, new UserGroupTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Reads a DataSet for one site and dealer code, sent as two scalar arguments.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBaseDataForEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetBaseDataForEmail(int SiteID, string strDealerCode) {
            // SiteID goes first and strDealerCode second, matching the signature.
            object[] results = this.Invoke("GetBaseDataForEmail", new object[] {
                        SiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GetBaseDataForEmailAsync(int SiteID, string strDealerCode) {
            this.GetBaseDataForEmailAsync(SiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// The result arrives only through GetBaseDataForEmailCompleted.
        /// </summary>
        public void GetBaseDataForEmailAsync(int SiteID, string strDealerCode, object userState) {
            if ((this.GetBaseDataForEmailOperationCompleted == null)) {
                this.GetBaseDataForEmailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetBaseDataForEmailOperationCompleted);
            }
            this.InvokeAsync("GetBaseDataForEmail", new object[] {
                        SiteID,
                        strDealerCode}, this.GetBaseDataForEmailOperationCompleted, userState);
        }
        
        private void OnGetBaseDataForEmailOperationCompleted(object arg) {
            if ((this.GetBaseDataForEmailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetBaseDataForEmailCompleted(this, new GetBaseDataForEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// bAll travels as an xs:boolean element next to the detail id and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSaleOrderDetailList(int iSaleOrderDetailID, bool bAll, string strDealerCode) {
            object[] results = this.Invoke("GetSaleOrderDetailList", new object[] {
                        iSaleOrderDetailID,
                        bAll,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GetSaleOrderDetailListAsync(int iSaleOrderDetailID, bool bAll, string strDealerCode) {
            this.GetSaleOrderDetailListAsync(iSaleOrderDetailID, bAll, strDealerCode, null);
        }
        
        /// <summary>
        /// Arguments are boxed into the array in signature order: id, then flag, then dealer code.
        /// </summary>
        public void GetSaleOrderDetailListAsync(int iSaleOrderDetailID, bool bAll, string strDealerCode, object userState) {
            if ((this.GetSaleOrderDetailListOperationCompleted == null)) {
                this.GetSaleOrderDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSaleOrderDetailListOperationCompleted);
            }
            this.InvokeAsync("GetSaleOrderDetailList", new object[] {
                        iSaleOrderDetailID,
                        bAll,
                        strDealerCode}, this.GetSaleOrderDetailListOperationCompleted, userState);
        }
        
        private void OnGetSaleOrderDetailListOperationCompleted(object arg) {
            if ((this.GetSaleOrderDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetSaleOrderDetailListCompleted(this, new GetSaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Delete operation that returns a bool reply instead of a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCategoryCommissionDelete(int iProductCategoryCommissionID, string strDealerCode) {
            object[] results = this.Invoke("ProductCategoryCommissionDelete", new object[] {
                        iProductCategoryCommissionID,
                        strDealerCode});
            // A SOAP fault makes Invoke throw before this line is reached. A false here therefore
            // means the service replied normally with false.
            return ((bool)(results[0]));
        }
        
        public void ProductCategoryCommissionDeleteAsync(int iProductCategoryCommissionID, string strDealerCode) {
            this.ProductCategoryCommissionDeleteAsync(iProductCategoryCommissionID, strDealerCode, null);
        }
        
        /// <summary>
        /// The bool outcome appears only in the args of ProductCategoryCommissionDeleteCompleted.
        /// </summary>
        public void ProductCategoryCommissionDeleteAsync(int iProductCategoryCommissionID, string strDealerCode, object userState) {
            if ((this.ProductCategoryCommissionDeleteOperationCompleted == null)) {
                this.ProductCategoryCommissionDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryCommissionDeleteOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryCommissionDelete", new object[] {
                        iProductCategoryCommissionID,
                        strDealerCode}, this.ProductCategoryCommissionDeleteOperationCompleted, userState);
        }
        
        private void OnProductCategoryCommissionDeleteOperationCompleted(object arg) {
            if ((this.ProductCategoryCommissionDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryCommissionDeleteCompleted(this, new ProductCategoryCommissionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Date-range report in which ToDate comes before FromDate in the signature.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TIllDrawerActivityReport(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode) {
            // The array follows that order, so ToDate is second and FromDate fourth. A caller
            // passing positional arguments must put the end date second, or name the arguments.
            object[] results = this.Invoke("TIllDrawerActivityReport", new object[] {
                        SiteID,
                        ToDate,
                        EmployeeID,
                        FromDate,
                        strDealerCode});
            // Returns the DataSet from element 0, or null if the reply held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Keeps the same ToDate-then-FromDate order as the blocking call.
        /// </summary>
        public void TIllDrawerActivityReportAsync(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode) {
            // The overload taking userState receives the values by position, so the two dates must
            // stay in this order here as well; userState is passed as null.
            this.TIllDrawerActivityReportAsync(SiteID, ToDate, EmployeeID, FromDate, strDealerCode, null);
        }
    }
}
