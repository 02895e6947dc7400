/*
 * Sends named SOAP operations over HTTP for supplier types, system settings, customer mandatory
 * fields and customer sale-order searches, and gets a DataSet back from each. Most operations have
 * three parts. A blocking method hands its arguments to Invoke and casts the first result to
 * DataSet. A pair of ...Async methods starts the same call through InvokeAsync and returns at
 * once. A private handler wraps the raw results in operation-specific event args and raises the
 * matching ...Completed event. Each async path creates its SendOrPostCallback field on first use
 * and reuses it. The searches come in pairs that share a C# name but reach different server
 * operations, told apart by MessageName and by the element names in their attributes.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{

    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;


    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Starts the CompanySupplierTypesList call without blocking; the result reaches the caller
        /// only through CompanySupplierTypesListCompleted. userState is passed through untouched to
        /// the event args, so a caller with several calls in flight can tell which one finished. It
        /// is also the key that CancelAsync takes to cancel that one call.
        /// </summary>
        public void CompanySupplierTypesListAsync(string strDealerCode, object userState) {
            // The callback delegate is built on first use and kept in a field, so later calls
            // reuse one delegate instead of allocating a new one each time.
            if ((this.CompanySupplierTypesListOperationCompleted == null)) {
                this.CompanySupplierTypesListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySupplierTypesListOperationCompleted);
            }
            // InvokeAsync returns at once. When a response, a fault or a cancellation arrives, the
            // base class posts the callback through the synchronization context captured at this
            // call, so a call made on a UI thread completes on that thread.
            this.InvokeAsync("CompanySupplierTypesList", new object[] {
                        strDealerCode}, this.CompanySupplierTypesListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished CompanySupplierTypesList call and receives the base class's
        /// completion data typed only as object.
        /// </summary>
        private void OnCompanySupplierTypesListOperationCompleted(object arg) {
            // With no subscriber, the result and any error are dropped without notice, so handlers
            // must be attached before the call starts.
            if ((this.CompanySupplierTypesListCompleted != null)) {
                // The base class hands this callback an InvokeCompletedEventArgs, so the cast
                // matches what InvokeAsync delivers.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A failed or cancelled call still raises the event, so handlers should check
                // Error and Cancelled before they use the results carried in these args.
                this.CompanySupplierTypesListCompleted(this, new CompanySupplierTypesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet of changes with the dealer code and blocks until the server replies. The
        /// attribute fixes the SOAPAction header and the namespace of the wrapped, literal request
        /// and response. With no RequestElementName, the request element takes the method's own
        /// name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierTypesSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySupplierTypesSave(System.Data.DataSet DSChanges, string strDealerCode) {
            // Invoke looks up this method's SOAP metadata by the name string, so the string must
            // match the method name. Values are bound to request elements by position, so the
            // array order must follow the parameter order.
            object[] results = this.Invoke("CompanySupplierTypesSave", new object[] {
                        DSChanges,
                        strDealerCode});
            // The reply's return value is at index 0. A SOAP fault is thrown out of Invoke as an
            // exception, so a failed call never reaches this cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes a null userState, so overlapping calls made this way
        /// can't be told apart when their events fire.
        /// </summary>
        public void CompanySupplierTypesSaveAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            this.CompanySupplierTypesSaveAsync(DSChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Same wire call as CompanySupplierTypesSave, but it returns at once; the server's DataSet
        /// arrives only through CompanySupplierTypesSaveCompleted.
        /// </summary>
        public void CompanySupplierTypesSaveAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            // One delegate per operation is shared by every call to this method after the first.
            if ((this.CompanySupplierTypesSaveOperationCompleted == null)) {
                this.CompanySupplierTypesSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySupplierTypesSaveOperationCompleted);
            }
            // The name string must be the same one the blocking method passes, because both
            // resolve to the same method metadata for serialization.
            this.InvokeAsync("CompanySupplierTypesSave", new object[] {
                        DSChanges,
                        strDealerCode}, this.CompanySupplierTypesSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the base class's completion object into CompanySupplierTypesSaveCompletedEventArgs
        /// and raises the event on the context captured when the call began.
        /// </summary>
        private void OnCompanySupplierTypesSaveOperationCompleted(object arg) {
            if ((this.CompanySupplierTypesSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CompanySupplierTypesSaveCompleted(this, new CompanySupplierTypesSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Requests settings by SystemSettingID for one dealer code. Both values travel as child
        /// elements of the wrapped request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SystemSettingList(int SystemSettingID, string strDealerCode) {
            // An int can't be null, so every call sends some ID; which rows a given value selects
            // is decided by the server, not here.
            object[] results = this.Invoke("SystemSettingList", new object[] {
                        SystemSettingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState to the three-argument overload.
        /// </summary>
        public void SystemSettingListAsync(int SystemSettingID, string strDealerCode) {
            this.SystemSettingListAsync(SystemSettingID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of SystemSettingList; results come back only through
        /// SystemSettingListCompleted.
        /// </summary>
        public void SystemSettingListAsync(int SystemSettingID, string strDealerCode, object userState) {
            if ((this.SystemSettingListOperationCompleted == null)) {
                this.SystemSettingListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSystemSettingListOperationCompleted);
            }
            // The argument order must stay the same as in the blocking method, since both
            // serialize against one parameter list.
            this.InvokeAsync("SystemSettingList", new object[] {
                        SystemSettingID,
                        strDealerCode}, this.SystemSettingListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SystemSettingListCompleted with typed args only when a handler is attached;
        /// otherwise the outcome is discarded.
        /// </summary>
        private void OnSystemSettingListOperationCompleted(object arg) {
            if ((this.SystemSettingListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SystemSettingListCompleted(this, new SystemSettingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same two arguments as SystemSettingList but names a separate server operation
        /// in both the SOAPAction and the Invoke string. The two can return different DataSets for
        /// the same input, and the client does no filtering of its own.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingListWithEmployeeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SystemSettingListWithEmployeeList(int SystemSettingID, string strDealerCode) {
            // The Invoke name must match the method name and not the shorter SystemSettingList, or
            // the other operation's metadata would be used.
            object[] results = this.Invoke("SystemSettingListWithEmployeeList", new object[] {
                        SystemSettingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SystemSettingListWithEmployeeListAsync(int SystemSettingID, string strDealerCode) {
            this.SystemSettingListWithEmployeeListAsync(SystemSettingID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts SystemSettingListWithEmployeeList in the background; the delegate field below is
        /// separate from the one for SystemSettingList, so each operation raises only its own
        /// event.
        /// </summary>
        public void SystemSettingListWithEmployeeListAsync(int SystemSettingID, string strDealerCode, object userState) {
            if ((this.SystemSettingListWithEmployeeListOperationCompleted == null)) {
                this.SystemSettingListWithEmployeeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSystemSettingListWithEmployeeListOperationCompleted);
            }
            this.InvokeAsync("SystemSettingListWithEmployeeList", new object[] {
                        SystemSettingID,
                        strDealerCode}, this.SystemSettingListWithEmployeeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the raw results in SystemSettingListWithEmployeeListCompletedEventArgs for
        /// subscribers of that event.
        /// </summary>
        private void OnSystemSettingListWithEmployeeListOperationCompleted(object arg) {
            if ((this.SystemSettingListWithEmployeeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SystemSettingListWithEmployeeListCompleted(this, new SystemSettingListWithEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Posts a DataSet of changes to settings and returns whatever DataSet the reply holds at
        /// index 0.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SystemSettingUpdate(System.Data.DataSet DSChanges, string strDealerCode) {
            // DSChanges is serialized as a DataSet in the request body together with
            // strDealerCode, in that order.
            object[] results = this.Invoke("SystemSettingUpdate", new object[] {
                        DSChanges,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SystemSettingUpdateAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            this.SystemSettingUpdateAsync(DSChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of SystemSettingUpdate; userState is handed back unchanged in
        /// SystemSettingUpdateCompleted.
        /// </summary>
        public void SystemSettingUpdateAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            if ((this.SystemSettingUpdateOperationCompleted == null)) {
                this.SystemSettingUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSystemSettingUpdateOperationCompleted);
            }
            this.InvokeAsync("SystemSettingUpdate", new object[] {
                        DSChanges,
                        strDealerCode}, this.SystemSettingUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds SystemSettingUpdateCompletedEventArgs from the completion data and raises the
        /// event if anyone is listening.
        /// </summary>
        private void OnSystemSettingUpdateOperationCompleted(object arg) {
            if ((this.SystemSettingUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SystemSettingUpdateCompleted(this, new SystemSettingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches mandatory-field rows by CustomerMandatoryFieldID for one dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerMandatoryFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerMandatoryFieldList(int CustomerMandatoryFieldID, string strDealerCode) {
            // Values are bound by position: the ID first, then strDealerCode.
            object[] results = this.Invoke("CustomerMandatoryFieldList", new object[] {
                        CustomerMandatoryFieldID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomerMandatoryFieldListAsync(int CustomerMandatoryFieldID, string strDealerCode) {
            this.CustomerMandatoryFieldListAsync(CustomerMandatoryFieldID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the delegate field is created once and reused on every later call.
        /// </summary>
        public void CustomerMandatoryFieldListAsync(int CustomerMandatoryFieldID, string strDealerCode, object userState) {
            if ((this.CustomerMandatoryFieldListOperationCompleted == null)) {
                this.CustomerMandatoryFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerMandatoryFieldListOperationCompleted);
            }
            this.InvokeAsync("CustomerMandatoryFieldList", new object[] {
                        CustomerMandatoryFieldID,
                        strDealerCode}, this.CustomerMandatoryFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerMandatoryFieldListCompleted with typed args; without a subscriber, the
        /// result is lost.
        /// </summary>
        private void OnCustomerMandatoryFieldListOperationCompleted(object arg) {
            if ((this.CustomerMandatoryFieldListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerMandatoryFieldListCompleted(this, new CustomerMandatoryFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The C# name SaleOrderSearchForCustomerWithNote differs from the wire operation. The
        /// SOAPAction and RequestElementName both say SaleOrderSearchForCustomerRetailWithNote, so
        /// the server receives that element. The return attribute names the result element the
        /// reply must carry.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetailWithNote" +
            "", RequestElementName="SaleOrderSearchForCustomerRetailWithNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForCustomerRetailWithNoteResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailWithNoteResult")]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNote(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, string strDealerCode) {
            // This overload has no MessageName, so the Invoke string is the plain C# name, not the
            // wire element name. The 12 values follow the parameter order, with bAllTypes ninth
            // and strDealerCode last.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNote", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        strDealerCode});
            // The DataSet is taken from the response element named in the return attribute.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Async twin of the 12-parameter search; forwards a null userState.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNoteAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, string strDealerCode) {
            this.SaleOrderSearchForCustomerWithNoteAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the Retail WithNote search without blocking, through
        /// SaleOrderSearchForCustomerWithNoteCompleted.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNoteAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, string strDealerCode, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNoteOperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNoteOperationCompleted);
            }
            // Must list the same 12 values in the same order as the blocking method. Moving Note
            // ahead of bAllTypes, for example, would put each value under the wrong element.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNote", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        strDealerCode}, this.SaleOrderSearchForCustomerWithNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the event for the 12-parameter overload only; the 11-parameter overload has its
        /// own handler and event.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNoteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNoteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNoteCompleted(this, new SaleOrderSearchForCustomerWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Maps SaleOrderSearchForCustomerWithNotes to the wire operation
        /// SaleOrderSearchForCustomerRetailWithNotes. The action string splits its trailing s onto
        /// the next line, so an edit must keep both pieces.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetailWithNote" +
            "s", RequestElementName="SaleOrderSearchForCustomerRetailWithNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForCustomerRetailWithNotesResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailWithNotesResult")]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNotes(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, string strDealerCode) {
            // Thirteen values: the same ones as the 12-parameter WithNote search, with bShowAll
            // inserted just before strDealerCode.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNotes", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        bShowAll,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the userState overload with null.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotesAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, string strDealerCode) {
            this.SaleOrderSearchForCustomerWithNotesAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking Retail WithNotes search; the result arrives through
        /// SaleOrderSearchForCustomerWithNotesCompleted.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotesAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, string strDealerCode, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNotesOperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNotesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNotesOperationCompleted);
            }
            // The order must match the blocking method, with bAllTypes ninth and bShowAll twelfth.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNotes", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        bShowAll,
                        strDealerCode}, this.SaleOrderSearchForCustomerWithNotesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderSearchForCustomerWithNotesCompleted, which is separate from the event
        /// used by the WithNotes1 overload.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNotesOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNotesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNotesCompleted(this, new SaleOrderSearchForCustomerWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Overloads the 12-parameter SaleOrderSearchForCustomerWithNote by dropping bAllTypes, and
        /// reaches a different wire operation. Its request element is
        /// SaleOrderSearchForCustomerWithNote, not the Retail one. Because the two overloads share
        /// a C# name, MessageName gives this one a separate identity,
        /// SaleOrderSearchForCustomerWithNote1, which Invoke and the async methods use.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForCustomerWithNote1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNote", RequestElementName="SaleOrderSearchForCustomerWithNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForCustomerWithNoteResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerWithNoteResult")]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNote(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, string strDealerCode) {
            // Invoke looks the method up by this string, and the plain C# name belongs to the
            // 12-parameter overload, so this string must stay the MessageName.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNote1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        strDealerCode});
            // The reply is read from SaleOrderSearchForCustomerWithNoteResult, not from the Retail
            // result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The async pair carries the 1 suffix so it keeps its own callback field and event, apart
        /// from the 12-parameter search.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNote1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, string strDealerCode) {
            this.SaleOrderSearchForCustomerWithNote1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the 11-parameter search; its completion is raised as
        /// SaleOrderSearchForCustomerWithNote1Completed.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNote1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, string strDealerCode, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNote1OperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNote1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNote1OperationCompleted);
            }
            // Eleven values with no bAllTypes; Note follows ChannelID directly.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNote1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        strDealerCode}, this.SaleOrderSearchForCustomerWithNote1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the results in SaleOrderSearchForCustomerWithNote1CompletedEventArgs for
        /// subscribers of that event.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNote1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNote1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNote1Completed(this, new SaleOrderSearchForCustomerWithNote1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Overloads SaleOrderSearchForCustomerWithNotes with bSaleSearchCall in place of
        /// bAllTypes, placed after bShowAll. It targets the wire operation
        /// SaleOrderSearchForCustomerWithNotes rather than the Retail one. MessageName
        /// SaleOrderSearchForCustomerWithNotes1 keeps it apart from the other 13-parameter overload
        /// that has the same C# name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNotes", RequestElementName="SaleOrderSearchForCustomerWithNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="SaleOrderSearchForCustomerWithNotesResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForCustomerWithNotes1")]
        [return: System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerWithNotesResult")]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNotes(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            // Both 13-parameter overloads are chosen by the type of the ninth argument. A call
            // whose ninth argument is the bool true binds to the Retail overload, while one whose
            // ninth argument is a string binds here and sends the WithNotes1 message.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNotes1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotes1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            this.SaleOrderSearchForCustomerWithNotes1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result comes back through
        /// SaleOrderSearchForCustomerWithNotes1Completed.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotes1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNotes1OperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNotes1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNotes1OperationCompleted);
            }
            // The 13 values must follow the blocking method's order, with bShowAll before
            // bSaleSearchCall.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNotes1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode}, this.SaleOrderSearchForCustomerWithNotes1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the WithNotes1 event only when a handler is attached.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNotes1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNotes1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNotes1Completed(this, new SaleOrderSearchForCustomerWithNotes1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The widest search, with 17 parameters, adds binvoiceDtl, SaleOrderType, SaleRef and
        /// InvoiceRef. Unlike the shorter searches, strDealerCode is fifteenth, ahead of SaleRef
        /// and InvoiceRef. With no RequestElementName, the request element takes the method name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNote" +
            "withInvoiceDtlFlag", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef) {
            // bShowAll, bSaleSearchCall and binvoiceDtl sit side by side as three bools. Swapping
            // two of them in a call still compiles, and each value is then sent under the wrong
            // element name, because values are bound by position.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        binvoiceDtl,
                        SaleOrderType,
                        strDealerCode,
                        SaleRef,
                        InvoiceRef});
            // The DataSet comes from the first return value of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all 17 values plus a null userState.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef) {
            this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef, null);
        }
        
        /// <summary>
        /// Non-blocking form of the 17-parameter search; results arrive through
        /// SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted);
            }
            // Must match the blocking method's order exactly, including strDealerCode before
            // SaleRef and InvoiceRef.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        binvoiceDtl,
                        SaleOrderType,
                        strDealerCode,
                        SaleRef,
                        InvoiceRef}, this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the results in typed args for the InvoiceDtlFlag event; with no subscriber, they
        /// are discarded.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted(this, new SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The second 17-parameter overload puts bAllTypes ninth instead of bSaleSearchCall
        /// twelfth. The compiler picks between the two by the ninth argument, a bool here and a
        /// string there, so a call whose ninth argument is true lands here. With no
        /// RequestElementName, the request element follows the MessageName, matching the Flag1
        /// SOAPAction.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNote" +
            "withInvoiceDtlFlag1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1")]
        public System.Data.DataSet SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef) {
            // The string must stay the MessageName, because the plain C# name belongs to the other
            // 17-parameter overload.
            object[] results = this.Invoke("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        bShowAll,
                        binvoiceDtl,
                        SaleOrderType,
                        strDealerCode,
                        SaleRef,
                        InvoiceRef});
            // The reply's first value is cast to DataSet; a SOAP fault surfaces earlier as an
            // exception thrown from Invoke.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the userState overload with null.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef) {
            this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef, null);
        }
        
        /// <summary>
        /// Non-blocking Flag1 search with its own delegate field and its own
        /// SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed event.
        /// </summary>
        public void SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(int CustomerID, int SiteID, int OrderStatusID, System.DateTime StartDate, System.DateTime EndDate, string ProductCode, int EmployeeID, int ChannelID, bool bAllTypes, string Note, int LoginUser, bool bShowAll, bool binvoiceDtl, int SaleOrderType, string strDealerCode, string SaleRef, string InvoiceRef, object userState) {
            if ((this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted == null)) {
                this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted);
            }
            // The order must follow the blocking Flag1 method, with bAllTypes ninth and then Note,
            // LoginUser, bShowAll and binvoiceDtl.
            this.InvokeAsync("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1", new object[] {
                        CustomerID,
                        SiteID,
                        OrderStatusID,
                        StartDate,
                        EndDate,
                        ProductCode,
                        EmployeeID,
                        ChannelID,
                        bAllTypes,
                        Note,
                        LoginUser,
                        bShowAll,
                        binvoiceDtl,
                        SaleOrderType,
                        strDealerCode,
                        SaleRef,
                        InvoiceRef}, this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the Flag1 event, which is kept apart from the event for the other 17-parameter
        /// overload.
        /// </summary>
        private void OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted(object arg) {
            if ((this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed(this, new SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
