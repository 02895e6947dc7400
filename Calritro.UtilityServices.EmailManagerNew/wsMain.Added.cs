/*
 * Extends the wsMain SOAP client proxy in four ways: asynchronous calls that carry a
 * caller-supplied userState together with their completion handlers, a SelfBillExport call in
 * blocking and asynchronous forms, a SOAP header type holding a user name and password, and a
 * completed-event argument class. Each Async method creates its SendOrPostCallback on first use,
 * then passes the operation name, the argument array and that callback to InvokeAsync. When the
 * call finishes, the base class calls the matching On...Completed handler, which copies the
 * InvokeCompletedEventArgs into a typed args object and raises the public event. The argument
 * order in each array must follow the web method's parameter order, because the values are matched
 * by position.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    
    
    // The parts of wsMain that the other pieces use and that were lost at the piece boundaries: the
    // userState overloads and completion callbacks whose first halves end a piece, the SelfBillExport
    // operation (AttachmentGenerator.SelfBillCSV), and the SOAP header class that the header-bearing
    // operations name.
    public partial class wsMain {
        
        /// <remarks/>
        public void PrepayConnectionHistoryDeleteAsync(int PrepayConnectionFileID, string strDealerCode, object userState) {
            // The delegate is built only on the first call and then reused, so every later call
            // shares one instance and the check costs only a null test.
            if ((this.PrepayConnectionHistoryDeleteOperationCompleted == null)) {
                this.PrepayConnectionHistoryDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionHistoryDeleteOperationCompleted);
            }
            // userState is not inspected here. It is handed to the base class and comes back as
            // UserState on the completion args, which lets a caller tell apart several calls made
            // with the same handler.
            this.InvokeAsync("PrepayConnectionHistoryDelete", new object[] {
                        PrepayConnectionFileID,
                        strDealerCode}, this.PrepayConnectionHistoryDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the base class reports completion; arg is an InvokeCompletedEventArgs. With no
        /// subscriber, the results, any error and the cancelled flag are simply dropped.
        /// </summary>
        private void OnPrepayConnectionHistoryDeleteOperationCompleted(object arg) {
            if ((this.PrepayConnectionHistoryDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged, so a server
                // fault reaches the subscriber through the args rather than being thrown here.
                this.PrepayConnectionHistoryDeleteCompleted(this, new PrepayConnectionHistoryDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        public void CompanyChannelTargetSaveAsync(System.Data.DataSet dsCompanyChannelTarget, string strDealerCode, object userState) {
            if ((this.CompanyChannelTargetSaveOperationCompleted == null)) {
                this.CompanyChannelTargetSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyChannelTargetSaveOperationCompleted);
            }
            // The DataSet is placed first and the dealer code second, the same positions the web
            // method declares.
            this.InvokeAsync("CompanyChannelTargetSave", new object[] {
                        dsCompanyChannelTarget,
                        strDealerCode}, this.CompanyChannelTargetSaveOperationCompleted, userState);
        }
        
        private void OnCompanyChannelTargetSaveOperationCompleted(object arg) {
            if ((this.CompanyChannelTargetSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CompanyChannelTargetSaveCompleted(this, new CompanyChannelTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        public void EmployeeListAsync(string strDealerCode, object userState) {
            if ((this.EmployeeListOperationCompleted == null)) {
                this.EmployeeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeListOperationCompleted);
            }
            // A one-element array, because this operation takes only the dealer code.
            this.InvokeAsync("EmployeeList", new object[] {
                        strDealerCode}, this.EmployeeListOperationCompleted, userState);
        }
        
        private void OnEmployeeListOperationCompleted(object arg) {
            if ((this.EmployeeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.EmployeeListCompleted(this, new EmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        public void ImportAndSaveCustmorAddressAsync(int customerID, int customerTypeID, byte[] data, string dealerCode, object userState) {
            if ((this.ImportAndSaveCustmorAddressOperationCompleted == null)) {
                this.ImportAndSaveCustmorAddressOperationCompleted = new System.Threading.SendOrPostCallback(this.OnImportAndSaveCustmorAddressOperationCompleted);
            }
            // The byte array goes into the SOAP body as base64 text under the literal XML
            // serialization this proxy uses.
            this.InvokeAsync("ImportAndSaveCustmorAddress", new object[] {
                        customerID,
                        customerTypeID,
                        data,
                        dealerCode}, this.ImportAndSaveCustmorAddressOperationCompleted, userState);
        }
        
        private void OnImportAndSaveCustmorAddressOperationCompleted(object arg) {
            if ((this.ImportAndSaveCustmorAddressCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ImportAndSaveCustmorAddressCompleted(this, new ImportAndSaveCustmorAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Raises the event whose name ends in Event instead of Completed, so subscribers must
        /// attach to that name to see this operation's results.
        /// </summary>
        private void OnAccountIntegrationProductCashBackPaymentDetailListOperationCompleted(object arg) {
            if ((this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent?.Invoke(this, new AccountIntegrationProductCashBackPaymentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillExport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelfBillExport(string strDealerCode, int SelfBillID) {
            // Blocks the calling thread until the response arrives. A SOAP fault or transport
            // error comes out of Invoke as an exception instead of a return value.
            object[] results = this.Invoke("SelfBillExport", new object[] {
                        strDealerCode,
                        SelfBillID});
            // The response carries one return value at index 0. A null DataSet in the reply casts
            // to null and is returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelfBillExportAsync(string strDealerCode, int SelfBillID) {
            // Uses a null userState, so the completion event cannot be told apart from other
            // SelfBillExport calls by state.
            this.SelfBillExportAsync(strDealerCode, SelfBillID, null);
        }
        
        /// <remarks/>
        public void SelfBillExportAsync(string strDealerCode, int SelfBillID, object userState) {
            // Same lazy setup as the other operations; the one callback serves both
            // SelfBillExportAsync overloads.
            if ((this.SelfBillExportOperationCompleted == null)) {
                this.SelfBillExportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelfBillExportOperationCompleted);
            }
            this.InvokeAsync("SelfBillExport", new object[] {
                        strDealerCode,
                        SelfBillID}, this.SelfBillExportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Translates the generic completion into SelfBillExportCompletedEventArgs for subscribers,
        /// and does nothing when none are attached.
        /// </summary>
        private void OnSelfBillExportOperationCompleted(object arg) {
            if ((this.SelfBillExportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SelfBillExportCompleted(this, new SelfBillExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
    
    /// <remarks/>
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://tempuri.org/calritroservices/wsMain")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="http://tempuri.org/calritroservices/wsMain", IsNullable=false)]
    public partial class cCalritroAuthentication : System.Web.Services.Protocols.SoapHeader {
        
        /// <summary>
        /// Backing field for UserName; XmlSerializer writes it as a child element of the header.
        /// </summary>
        private string userNameField;
        
        /// <summary>
        /// Backing field for Password, serialized the same way as the user name.
        /// </summary>
        private string passwordField;
        
        /// <remarks/>
        public string UserName {
            get {
                return this.userNameField;
            }
            set {
                this.userNameField = value;
            }
        }
        
        /// <remarks/>
        public string Password {
            get {
                return this.passwordField;
            }
            set {
                this.passwordField = value;
            }
        }
    }
    
    /// <remarks/>
    public partial class AttachmentListByGuidFromDBCompletedEventArgs1 : System.ComponentModel.AsyncCompletedEventArgs {
        
        /// <summary>
        /// The raw result array from the proxy; only index 0 is ever read.
        /// </summary>
        private object[] results;
        
        internal AttachmentListByGuidFromDBCompletedEventArgs1(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The exception, cancelled flag and userState are stored by the base class, which
            // RaiseExceptionIfNecessary checks later.
            this.results = results;
        }
        
        /// <remarks/>
        public object Result {
            get {
                // If the call failed, this throws a TargetInvocationException wrapping the error,
                // and if it was cancelled it throws an InvalidOperationException, so Result can be
                // read only after a successful call.
                this.RaiseExceptionIfNecessary();
                // Returned as object, so the caller has to cast it to the type the operation
                // really returns.
                return ((object)(this.results[0]));
            }
        }
    }
}
