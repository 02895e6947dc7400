#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void CheckCustomerActualKitFundBalanceAsync(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode) {
            // Forwards with a null userState, so the completion event's UserState is null. A
            // handler then cannot tell overlapping calls of this operation apart; pass a distinct
            // object through the longer overload when several may be in flight.
            this.CheckCustomerActualKitFundBalanceAsync(iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckCustomerActualKitFundBalanceAsync(int iCustomerID, int iSaleOrderID, decimal KitFundAmount, decimal KitFundDiscount, string strDealerCode, object userState) {
            // The delegate is built on the first call and stored in a field, so every later call
            // of this operation reuses one callback instead of allocating a new one. It always
            // targets OnCheckCustomerActualKitFundBalanceOperationCompleted.
            if ((this.CheckCustomerActualKitFundBalanceOperationCompleted == null)) {
                this.CheckCustomerActualKitFundBalanceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckCustomerActualKitFundBalanceOperationCompleted);
            }
            // InvokeAsync serialises the five arguments now and returns at once. The reply, or any
            // transport error or SOAP fault, comes back later through the callback on the
            // synchronization context captured here, not as an exception from this line. The array
            // is paired with the operation's parameters by position, so it must list them in
            // signature order.
            this.InvokeAsync("CheckCustomerActualKitFundBalance", new object[] {
                        iCustomerID,
                        iSaleOrderID,
                        KitFundAmount,
                        KitFundDiscount,
                        strDealerCode}, this.CheckCustomerActualKitFundBalanceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when the call started, which for a UI caller is the UI
        /// thread. When no handler is attached, the outcome is dropped without trace, including any
        /// Error.
        /// </summary>
        private void OnCheckCustomerActualKitFundBalanceOperationCompleted(object arg) {
            if ((this.CheckCustomerActualKitFundBalanceCompleted != null)) {
                // The framework passes an InvokeCompletedEventArgs to callbacks registered through
                // InvokeAsync, so this cast holds for every completion routed here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                // must check Error and Cancelled before it relies on the result.
                this.CheckCustomerActualKitFundBalanceCompleted(this, new CheckCustomerActualKitFundBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/KitFundReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet KitFundReport(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives. With literal use and
            // wrapped parameters, each argument is written as a child element named after its C#
            // parameter. Renaming SiteID or any other parameter therefore changes the XML, and the
            // service no longer receives that value under the name it expects.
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
            // The return value of the reply is the first element of results. Casting a null entry
            // to DataSet yields null rather than throwing, so callers should be ready for a null
            // DataSet. Transport failures raise WebException and SOAP faults raise SoapException
            // from Invoke, before this line runs.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void KitFundReportAsync(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode) {
            // Short overload: forwards all ten report arguments unchanged, with a null userState.
            this.KitFundReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void KitFundReportAsync(int SiteID, int EmployeeID, int NetWorkID, int Status, int ConnectionTypeID, System.DateTime FromDate, System.DateTime ToDate, int ReportType, int ChannelID, string strDealerCode, object userState) {
            // The callback is created lazily, as for the other operations: one per proxy instance,
            // made on the first KitFundReportAsync call and reused after that.
            if ((this.KitFundReportOperationCompleted == null)) {
                this.KitFundReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnKitFundReportOperationCompleted);
            }
            // Argument positions here must match those in the blocking KitFundReport call above.
            // Both paths resolve the operation named "KitFundReport" and map this array onto its
            // parameters by position.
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
        
        /// <summary>
        /// Raises KitFundReportCompleted only when someone has subscribed. The handler then reaches
        /// the DataSet through the typed args built from invokeArgs.Results.
        /// </summary>
        private void OnKitFundReportOperationCompleted(object arg) {
            if ((this.KitFundReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.KitFundReportCompleted(this, new KitFundReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnApprovedDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetUnApprovedDealer(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser) {
            // The five arguments are listed in parameter order, which the framework relies on when
            // it pairs array entries with parameter mappings. Reordering them here would send
            // values under the wrong element names.
            object[] results = this.Invoke("GetUnApprovedDealer", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        AccountManagerID,
                        LoggedInUser});
            // The tables and columns of the returned DataSet are whatever the reply describes.
            // Nothing in the proxy checks them, so callers must test for the tables they need.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetUnApprovedDealerAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser) {
            // Forwards with a null userState, which the completion event then reports back as
            // UserState.
            this.GetUnApprovedDealerAsync(strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser, null);
        }
        
        /// <remarks/>
        public void GetUnApprovedDealerAsync(string strDealerCode, System.DateTime DateFrom, System.DateTime DateTo, int AccountManagerID, int LoggedInUser, object userState) {
            // Creates the GetUnApprovedDealer callback only once per proxy; later calls reuse the
            // stored delegate.
            if ((this.GetUnApprovedDealerOperationCompleted == null)) {
                this.GetUnApprovedDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetUnApprovedDealerOperationCompleted);
            }
            // Returns immediately. Any failure, including a SOAP fault, is delivered later as
            // Error on GetUnApprovedDealerCompleted rather than thrown here.
            this.InvokeAsync("GetUnApprovedDealer", new object[] {
                        strDealerCode,
                        DateFrom,
                        DateTo,
                        AccountManagerID,
                        LoggedInUser}, this.GetUnApprovedDealerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber to GetUnApprovedDealerCompleted, the returned DataSet and any error
        /// are discarded.
        /// </summary>
        private void OnGetUnApprovedDealerOperationCompleted(object arg) {
            if ((this.GetUnApprovedDealerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetUnApprovedDealerCompleted(this, new GetUnApprovedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateRejectedDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdateRejectedDealer(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus) {
            // Sends ApprovalStatus as an xsd:boolean element together with the comment text and
            // user name, and returns the boolean the service replies with.
            object[] results = this.Invoke("UpdateRejectedDealer", new object[] {
                        customerID,
                        Comment,
                        ApprovedUser,
                        strDealerCode,
                        ApprovalStatus});
            // Unboxing requires a boxed bool in results[0]. A null entry would throw
            // NullReferenceException here rather than read as false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateRejectedDealerAsync(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus) {
            // Forwards with a null userState.
            this.UpdateRejectedDealerAsync(customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus, null);
        }
        
        /// <remarks/>
        public void UpdateRejectedDealerAsync(int customerID, string Comment, string ApprovedUser, string strDealerCode, bool ApprovalStatus, object userState) {
            // One callback per proxy instance, created the first time this Async overload runs.
            if ((this.UpdateRejectedDealerOperationCompleted == null)) {
                this.UpdateRejectedDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateRejectedDealerOperationCompleted);
            }
            // The argument order matches the blocking UpdateRejectedDealer call, since both map
            // the array onto the same parameters by position.
            this.InvokeAsync("UpdateRejectedDealer", new object[] {
                        customerID,
                        Comment,
                        ApprovedUser,
                        strDealerCode,
                        ApprovalStatus}, this.UpdateRejectedDealerOperationCompleted, userState);
        }
        
        /// <summary>
        /// The boolean outcome travels in invokeArgs.Results, and handlers read it through the
        /// typed args.
        /// </summary>
        private void OnUpdateRejectedDealerOperationCompleted(object arg) {
            if ((this.UpdateRejectedDealerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateRejectedDealerCompleted(this, new UpdateRejectedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelApplicationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ChannelApplicationList(string strDealerCode) {
            // Single-argument call. Because no nullable setting is given, a null strDealerCode is
            // left out of the request element rather than sent as an empty string.
            object[] results = this.Invoke("ChannelApplicationList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ChannelApplicationListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.ChannelApplicationListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ChannelApplicationListAsync(string strDealerCode, object userState) {
            // Stores the callback on first use so that repeated list requests share one delegate.
            if ((this.ChannelApplicationListOperationCompleted == null)) {
                this.ChannelApplicationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChannelApplicationListOperationCompleted);
            }
            // Returns at once; the DataSet arrives later through ChannelApplicationListCompleted.
            this.InvokeAsync("ChannelApplicationList", new object[] {
                        strDealerCode}, this.ChannelApplicationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Does nothing when no handler has subscribed, so an error from an unobserved call goes
        /// unnoticed.
        /// </summary>
        private void OnChannelApplicationListOperationCompleted(object arg) {
            if ((this.ChannelApplicationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ChannelApplicationListCompleted(this, new ChannelApplicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceFileFormatList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InsuranceFileFormatList(int iInsuranceFileFormatID, string strDealerCode) {
            // Sends the format ID and dealer code as two wrapped elements, in signature order.
            object[] results = this.Invoke("InsuranceFileFormatList", new object[] {
                        iInsuranceFileFormatID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InsuranceFileFormatListAsync(int iInsuranceFileFormatID, string strDealerCode) {
            // Forwards with a null userState.
            this.InsuranceFileFormatListAsync(iInsuranceFileFormatID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InsuranceFileFormatListAsync(int iInsuranceFileFormatID, string strDealerCode, object userState) {
            // The callback is created lazily and reused for every later call of this operation.
            if ((this.InsuranceFileFormatListOperationCompleted == null)) {
                this.InsuranceFileFormatListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInsuranceFileFormatListOperationCompleted);
            }
            this.InvokeAsync("InsuranceFileFormatList", new object[] {
                        iInsuranceFileFormatID,
                        strDealerCode}, this.InsuranceFileFormatListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the framework result in the typed args for InsuranceFileFormatListCompleted when a
        /// handler is attached.
        /// </summary>
        private void OnInsuranceFileFormatListOperationCompleted(object arg) {
            if ((this.InsuranceFileFormatListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InsuranceFileFormatListCompleted(this, new InsuranceFileFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UserGroupTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UserGroupTypeList(string strDealerCode) {
            // Same single dealer-code request shape as ChannelApplicationList, with the result
            // read from the first reply element.
            object[] results = this.Invoke("UserGroupTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UserGroupTypeListAsync(string strDealerCode) {
            this.UserGroupTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void UserGroupTypeListAsync(string strDealerCode, object userState) {
            // Created once; later UserGroupTypeListAsync calls reuse this delegate.
            if ((this.UserGroupTypeListOperationCompleted == null)) {
                this.UserGroupTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUserGroupTypeListOperationCompleted);
            }
            this.InvokeAsync("UserGroupTypeList", new object[] {
                        strDealerCode}, this.UserGroupTypeListOperationCompleted, userState);
        }
        
        private void OnUserGroupTypeListOperationCompleted(object arg) {
            if ((this.UserGroupTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UserGroupTypeListCompleted(this, new UserGroupTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBaseDataForEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetBaseDataForEmail(int SiteID, string strDealerCode) {
            // Sends SiteID and the dealer code, and returns the DataSet from the first reply
            // element, or null when the reply carries none.
            object[] results = this.Invoke("GetBaseDataForEmail", new object[] {
                        SiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetBaseDataForEmailAsync(int SiteID, string strDealerCode) {
            this.GetBaseDataForEmailAsync(SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetBaseDataForEmailAsync(int SiteID, string strDealerCode, object userState) {
            // Lazily stores the callback, so the delegate is never rebuilt for this operation.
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
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSaleOrderDetailList(int iSaleOrderDetailID, bool bAll, string strDealerCode) {
            // bAll travels as an xsd:boolean element next to iSaleOrderDetailID. The proxy passes
            // both unchanged and leaves it to the service to decide how they combine.
            object[] results = this.Invoke("GetSaleOrderDetailList", new object[] {
                        iSaleOrderDetailID,
                        bAll,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetSaleOrderDetailListAsync(int iSaleOrderDetailID, bool bAll, string strDealerCode) {
            this.GetSaleOrderDetailListAsync(iSaleOrderDetailID, bAll, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetSaleOrderDetailListAsync(int iSaleOrderDetailID, bool bAll, string strDealerCode, object userState) {
            // One shared callback for every GetSaleOrderDetailListAsync call on this proxy.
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
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCategoryCommissionDelete(int iProductCategoryCommissionID, string strDealerCode) {
            // Returns the boolean reply for the delete of the given commission ID.
            object[] results = this.Invoke("ProductCategoryCommissionDelete", new object[] {
                        iProductCategoryCommissionID,
                        strDealerCode});
            // As with the other boolean operations, unboxing needs a non-null boxed bool in
            // results[0].
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionDeleteAsync(int iProductCategoryCommissionID, string strDealerCode) {
            this.ProductCategoryCommissionDeleteAsync(iProductCategoryCommissionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryCommissionDeleteAsync(int iProductCategoryCommissionID, string strDealerCode, object userState) {
            // Created on first use and reused afterwards.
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
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TIllDrawerActivityReport(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode) {
            // The array follows the signature, which puts ToDate before EmployeeID and FromDate.
            // Callers passing arguments by position must give the end date second and the start
            // date fourth, or the range reaches the service inverted.
            object[] results = this.Invoke("TIllDrawerActivityReport", new object[] {
                        SiteID,
                        ToDate,
                        EmployeeID,
                        FromDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TIllDrawerActivityReportAsync(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode) {
            this.TIllDrawerActivityReportAsync(SiteID, ToDate, EmployeeID, FromDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TIllDrawerActivityReportAsync(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode, object userState) {
            if ((this.TIllDrawerActivityReportOperationCompleted == null)) {
                this.TIllDrawerActivityReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTIllDrawerActivityReportOperationCompleted);
            }
            // Uses the same positional order as the blocking call, so ToDate is again the second
            // element.
            this.InvokeAsync("TIllDrawerActivityReport", new object[] {
                        SiteID,
                        ToDate,
                        EmployeeID,
                        FromDate,
                        strDealerCode}, this.TIllDrawerActivityReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TIllDrawerActivityReportCompleted with the DataSet carried in Results, only when
        /// it has subscribers.
        /// </summary>
        private void OnTIllDrawerActivityReportOperationCompleted(object arg) {
            if ((this.TIllDrawerActivityReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TIllDrawerActivityReportCompleted(this, new TIllDrawerActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void TIllDrawerActivityInsert(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode) {
            // The operation returns nothing, so the array from Invoke is ignored. Success is
            // simply the absence of an exception, and a SOAP fault surfaces as SoapException. Date
            // and Time are sent as two separate DateTime elements.
            this.Invoke("TIllDrawerActivityInsert", new object[] {
                        SiteID,
                        EmployeeID,
                        WorkstationID,
                        Date,
                        Time,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void TIllDrawerActivityInsertAsync(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode) {
            // Forwards with a null userState.
            this.TIllDrawerActivityInsertAsync(SiteID, EmployeeID, WorkstationID, Date, Time, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TIllDrawerActivityInsertAsync(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode, object userState) {
            // One callback per proxy, created on the first asynchronous insert.
            if ((this.TIllDrawerActivityInsertOperationCompleted == null)) {
                this.TIllDrawerActivityInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTIllDrawerActivityInsertOperationCompleted);
            }
            // The argument order matches the blocking insert above. Errors arrive later on
            // TIllDrawerActivityInsertCompleted, not from this line.
            this.InvokeAsync("TIllDrawerActivityInsert", new object[] {
                        SiteID,
                        EmployeeID,
                        WorkstationID,
                        Date,
                        Time,
                        strDealerCode}, this.TIllDrawerActivityInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// There are no Results to carry, so plain AsyncCompletedEventArgs are raised and handlers
        /// see only Error, Cancelled and UserState.
        /// </summary>
        private void OnTIllDrawerActivityInsertOperationCompleted(object arg) {
            if ((this.TIllDrawerActivityInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TIllDrawerActivityInsertCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForLoyalty", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet CustomerSearchForLoyalty(string LoyaltyCardNumber, string DealerCode) {
            // Invoke serialises the cCalritroAuthenticationValue member as a SOAP header because
            // of the attribute above. That member must be set on this proxy before the call, or no
            // header value is sent.
            object[] results = this.Invoke("CustomerSearchForLoyalty", new object[] {
                        LoyaltyCardNumber,
                        DealerCode});
            // The header goes only with the request, and the DataSet comes from the first element
            // of the reply body.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchForLoyaltyAsync(string LoyaltyCardNumber, string DealerCode) {
            // Forwards with a null userState to the overload that sends the header-bearing
            // request.
            this.CustomerSearchForLoyaltyAsync(LoyaltyCardNumber, DealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchForLoyaltyAsync(string LoyaltyCardNumber, string DealerCode, object userState) {
            // The callback is created lazily, as for the operations without headers.
            if ((this.CustomerSearchForLoyaltyOperationCompleted == null)) {
                this.CustomerSearchForLoyaltyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchForLoyaltyOperationCompleted);
            }
            // The async path also sends the cCalritroAuthenticationValue header. The header is
            // read from the member when the request is built, not when the result arrives.
            this.InvokeAsync("CustomerSearchForLoyalty", new object[] {
                        LoyaltyCardNumber,
                        DealerCode}, this.CustomerSearchForLoyaltyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the loyalty search DataSet through the typed args, or drops it when nothing is
        /// subscribed.
        /// </summary>
        private void OnCustomerSearchForLoyaltyOperationCompleted(object arg) {
            if ((this.CustomerSearchForLoyaltyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerSearchForLoyaltyCompleted(this, new CustomerSearchForLoyaltyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadPromotions", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoadPromotions(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode) {
            // Like CustomerSearchForLoyalty, this call carries the cCalritroAuthenticationValue
            // header. The header name in the attribute must match the member name exactly, or the
            // proxy fails when the method is first reflected.
            object[] results = this.Invoke("LoadPromotions", new object[] {
                        CustomerID,
                        SiteID,
                        ChannelID,
                        LoyaltyCardNumber,
                        DealerCode});
            // The promotions DataSet is taken from results[0]. It is null when the reply has no
            // value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoadPromotionsAsync(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode) {
            // Forwards with a null userState.
            this.LoadPromotionsAsync(CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode, null);
        }
        
        /// <remarks/>
        public void LoadPromotionsAsync(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode, object userState) {
            // Stores the callback the first time this overload runs.
            if ((this.LoadPromotionsOperationCompleted == null)) {
                this.LoadPromotionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLoadPromotionsOperationCompleted);
            }
            // The header attribute sits on LoadPromotions, so this asynchronous call also sends
            // cCalritroAuthenticationValue as it is set at this moment.
            this.InvokeAsync("LoadPromotions", new object[] {
                        CustomerID,
                        SiteID,
                        ChannelID,
                        LoyaltyCardNumber,
                        DealerCode}, this.LoadPromotionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LoadPromotionsCompleted with the reply's Results, Error, Cancelled flag and
        /// UserState when a handler exists.
        /// </summary>
        private void OnLoadPromotionsOperationCompleted(object arg) {
            if ((this.LoadPromotionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LoadPromotionsCompleted(this, new LoadPromotionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadWelcomeLetterSaleDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoadWelcomeLetterSaleDetails(string DealarCode, string SaleOrderID) {
            // SaleOrderID is a string here, although other operations take numeric order IDs. It
            // is sent as text exactly as given, with no parsing or range check in the proxy.
            object[] results = this.Invoke("LoadWelcomeLetterSaleDetails", new object[] {
                        DealarCode,
                        SaleOrderID});
            // The result is cast to DataSet, and a null reply entry becomes a null return.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoadWelcomeLetterSaleDetailsAsync(string DealarCode, string SaleOrderID) {
            // Passes the call on to the longer overload with a null userState, and that overload
            // starts the request.
            this.LoadWelcomeLetterSaleDetailsAsync(DealarCode, SaleOrderID, null);
        }
    }
}

#pragma warning restore 1591
