/*
 * Sends SOAP requests for repair-order, loan-phone, trackable-item and product searches, and
 * returns each reply as a DataSet or as a byte array carried as base64 in the XML. Most operations
 * pair a blocking method with asynchronous overloads. The blocking method passes the operation
 * name and an ordered object array to Invoke, then casts the first result. The asynchronous
 * overload passes the same array to InvokeAsync with a SendOrPostCallback field, which is built on
 * first use and kept for later calls. A private completion method wraps the outcome in
 * operation-specific event arguments and passes them on only when a handler is attached.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for RepairOrderSelectForToken. It stays null until the first
        /// asynchronous call builds it. After that, every call reuses the same delegate, so the
        /// only per-call context is the userState object.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairOrderSelectForTokenOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous receiving-pending searches. It is built lazily and
        /// points at OnRepairItemRecievingPendingSearchForManagerOperationCompleted for the
        /// lifetime of this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairItemRecievingPendingSearchForManagerOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous inspection-pending searches. It is built on the first
        /// call and reused afterwards, like the other callback fields here.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairItemInspectionPendingSearchForManagerOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous in-progress repair searches. It routes completions to
        /// OnRepairInprogressSearchForManagerOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairInprogressSearchForManagerOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous loan-phone return-pending searches. It stays null until
        /// LoanPhoneReturnPendingSearchForManagerAsync runs for the first time.
        /// </summary>
        private System.Threading.SendOrPostCallback LoanPhoneReturnPendingSearchForManagerOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous check-out searches. Once set it is never reassigned,
        /// because the null test before creation only passes once.
        /// </summary>
        private System.Threading.SendOrPostCallback RepairItemCheckOutSearchForManagerOperationCompleted;

        /// <summary>
        /// Shared callback for asynchronous despatch-range trackable item lists. It routes
        /// completions to OnTrackableItemListForDespatchWithRangeOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback TrackableItemListForDespatchWithRangeOperationCompleted;

        /// <summary>
        /// Shared callback for the DataSet form of the price-book product search. It is separate
        /// from the Byte form's field, so each operation completes through its own handler.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelWithPriceBookOperationCompleted;

        /// <summary>
        /// Shared callback for the byte-array form of the price-book product search. The Byte form
        /// takes the same 38 inputs as the DataSet form and only the reply type differs.
        /// </summary>
        private System.Threading.SendOrPostCallback ProductSearchChannelWithPriceBookByteOperationCompleted;










        /// <remarks/>
        public void RepairOrderSelectForTokenAsync(int RepairOrderID, string strDealerCode, object userState) {
            // The callback is built once and cached in the field. All later calls reuse the cached
            // delegate instead of allocating a new one each time.
            if ((this.RepairOrderSelectForTokenOperationCompleted == null)) {
                // The delegate wraps an instance method, so completions for this operation always
                // reach this same proxy object.
                this.RepairOrderSelectForTokenOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairOrderSelectForTokenOperationCompleted);
            }
            // InvokeAsync returns at once and delivers the outcome later through the callback. The
            // completion is posted to the synchronization context captured when this call was
            // made, for example a UI thread. A non-null userState must differ from every call
            // still outstanding, and it is the value CancelAsync uses to pick a call. The array
            // order (RepairOrderID, then strDealerCode) must match the parameter order of the
            // method named here.
            this.InvokeAsync("RepairOrderSelectForToken", new object[] {
                        RepairOrderID,
                        strDealerCode}, this.RepairOrderSelectForTokenOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the outcome object that InvokeAsync posts back. Results, Error, Cancelled and
        /// UserState are copied into the operation's own event-argument type.
        /// </summary>
        private void OnRepairOrderSelectForTokenOperationCompleted(object arg) {
            // With no handler attached, the outcome is dropped silently, including any Error from
            // a failed call.
            if ((this.RepairOrderSelectForTokenCompleted != null)) {
                // The posted argument is always an InvokeCompletedEventArgs, so this cast only
                // reinterprets the object. Faults from the remote side arrive here in Error
                // instead of being thrown.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The proxy passes itself as sender, so a handler shared across proxy instances
                // can tell which proxy finished.
                this.RepairOrderSelectForTokenCompleted(this, new RepairOrderSelectForTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemRecievingPendingSearchForM" +
            "anager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RepairItemRecievingPendingSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode) {
            // Invoke blocks until the reply arrives. It serializes the ten values in this order as
            // wrapped, literal XML elements under the operation's namespace. A SOAP fault or
            // transport failure is thrown from here instead of being returned.
            object[] results = this.Invoke("RepairItemRecievingPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        Product,
                        TrackableNo,
                        strDealerCode});
            // Index 0 of the results holds the return value, and later slots would hold out or ref
            // values, of which this method has none. If the reply carries no DataSet, the cast
            // yields null rather than throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairItemRecievingPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode) {
            // Forwards to the overload below with a null userState. A call made this way cannot be
            // singled out later with CancelAsync.
            this.RepairItemRecievingPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RepairItemRecievingPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode, object userState) {
            // The first asynchronous receiving search creates the callback. A second search made
            // while the first is pending reuses the same delegate and is told apart only by
            // userState.
            if ((this.RepairItemRecievingPendingSearchForManagerOperationCompleted == null)) {
                // Binds the callback to the completion method below, which unwraps the result for
                // RepairItemRecievingPendingSearchForManagerCompleted.
                this.RepairItemRecievingPendingSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairItemRecievingPendingSearchForManagerOperationCompleted);
            }
            // Sends the same ten arguments in the same order as the blocking form. The reply comes
            // back through the callback, not through a return value.
            this.InvokeAsync("RepairItemRecievingPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        Product,
                        TrackableNo,
                        strDealerCode}, this.RepairItemRecievingPendingSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each completed receiving search. The DataSet is still inside Results, and
        /// the event-argument type is what gives it a typed form.
        /// </summary>
        private void OnRepairItemRecievingPendingSearchForManagerOperationCompleted(object arg) {
            // Handler check: completions are discarded when no subscriber is attached.
            if ((this.RepairItemRecievingPendingSearchForManagerCompleted != null)) {
                // Unpacks the outcome that InvokeAsync handed to the SendOrPostCallback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled is true when the call was stopped through CancelAsync with its
                // userState. Handlers should check Error and Cancelled before reading any result.
                this.RepairItemRecievingPendingSearchForManagerCompleted(this, new RepairItemRecievingPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemInspectionPendingSearchFor" +
            "Manager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RepairItemInspectionPendingSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode) {
            // Same ten-argument shape as the receiving search, sent under a different operation
            // name. Swapping the name string alone would route the request to another server
            // method.
            object[] results = this.Invoke("RepairItemInspectionPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        Product,
                        TrackableNo,
                        strDealerCode});
            // The first result slot is cast to DataSet. A null reply passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairItemInspectionPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode) {
            // Convenience overload that supplies a null userState.
            this.RepairItemInspectionPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RepairItemInspectionPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string Product, string TrackableNo, string strDealerCode, object userState) {
            // Lazy creation of the inspection-pending callback, shared by all later asynchronous
            // inspection searches on this proxy.
            if ((this.RepairItemInspectionPendingSearchForManagerOperationCompleted == null)) {
                this.RepairItemInspectionPendingSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairItemInspectionPendingSearchForManagerOperationCompleted);
            }
            // Argument order must stay aligned with the blocking method's parameter list.
            // Reordering the array would send values under the wrong XML element names.
            this.InvokeAsync("RepairItemInspectionPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        Product,
                        TrackableNo,
                        strDealerCode}, this.RepairItemInspectionPendingSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for inspection searches. It runs on the captured synchronization
        /// context, so a UI handler may touch controls directly.
        /// </summary>
        private void OnRepairItemInspectionPendingSearchForManagerOperationCompleted(object arg) {
            // Without a subscriber the reply and any error are not observed.
            if ((this.RepairItemInspectionPendingSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results in the inspection-specific event-argument type.
                this.RepairItemInspectionPendingSearchForManagerCompleted(this, new RepairItemInspectionPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairInprogressSearchForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RepairInprogressSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, bool All, int Internal, int SupplierID, string TrackableNo, string strDealerCode) {
            // Sends twelve values. All is boxed as a bool and Internal and SupplierID as ints,
            // positioned between DateTO and TrackableNo. The DateTime values are serialized as XML
            // dateTime text.
            object[] results = this.Invoke("RepairInprogressSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        All,
                        Internal,
                        SupplierID,
                        TrackableNo,
                        strDealerCode});
            // Index 0 is the DataSet returned by the in-progress search.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairInprogressSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, bool All, int Internal, int SupplierID, string TrackableNo, string strDealerCode) {
            // Adds a null userState and defers to the twelve-argument-plus-state overload.
            this.RepairInprogressSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RepairInprogressSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, bool All, int Internal, int SupplierID, string TrackableNo, string strDealerCode, object userState) {
            // The in-progress callback is created on demand. Its null state before first use is
            // the only sign that no asynchronous in-progress search has run yet.
            if ((this.RepairInprogressSearchForManagerOperationCompleted == null)) {
                this.RepairInprogressSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairInprogressSearchForManagerOperationCompleted);
            }
            // Mirrors the blocking call's twelve-element array, so both forms send identical
            // requests for identical inputs.
            this.InvokeAsync("RepairInprogressSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        All,
                        Internal,
                        SupplierID,
                        TrackableNo,
                        strDealerCode}, this.RepairInprogressSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the posted InvokeCompletedEventArgs into the in-progress event-argument type for
        /// the handler.
        /// </summary>
        private void OnRepairInprogressSearchForManagerOperationCompleted(object arg) {
            // Skips all work when nothing has subscribed.
            if ((this.RepairInprogressSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState on unchanged.
                this.RepairInprogressSearchForManagerCompleted(this, new RepairInprogressSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoanPhoneReturnPendingSearchForManag" +
            "er", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoanPhoneReturnPendingSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string IssueItemProductCode, string TrackableNo, string strDealerCode) {
            // Uses IssueItemProductCode in the slot where the receiving and inspection searches
            // send Product. The remaining nine positions match those searches.
            object[] results = this.Invoke("LoanPhoneReturnPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        IssueItemProductCode,
                        TrackableNo,
                        strDealerCode});
            // The DataSet comes from the first result slot, or null if the reply has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoanPhoneReturnPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string IssueItemProductCode, string TrackableNo, string strDealerCode) {
            // Null userState variant of the loan-phone asynchronous search.
            this.LoanPhoneReturnPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LoanPhoneReturnPendingSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string IssueItemProductCode, string TrackableNo, string strDealerCode, object userState) {
            // Builds the loan-phone callback the first time it is needed.
            if ((this.LoanPhoneReturnPendingSearchForManagerOperationCompleted == null)) {
                this.LoanPhoneReturnPendingSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLoanPhoneReturnPendingSearchForManagerOperationCompleted);
            }
            // Ten arguments are sent in the blocking form's order, and completion goes through the
            // shared callback.
            this.InvokeAsync("LoanPhoneReturnPendingSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        IssueItemProductCode,
                        TrackableNo,
                        strDealerCode}, this.LoanPhoneReturnPendingSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for loan-phone searches, invoked through the SendOrPostCallback once
        /// the reply or an error is in.
        /// </summary>
        private void OnLoanPhoneReturnPendingSearchForManagerOperationCompleted(object arg) {
            // No handler means the outcome is discarded.
            if ((this.LoanPhoneReturnPendingSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the typed loan-phone event arguments to the handler, with this proxy as
                // sender.
                this.LoanPhoneReturnPendingSearchForManagerCompleted(this, new LoanPhoneReturnPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemCheckOutSearchForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RepairItemCheckOutSearchForManager(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode) {
            // Nine arguments: this search has no product filter, so TrackableNo directly follows
            // DateTO.
            object[] results = this.Invoke("RepairItemCheckOutSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        TrackableNo,
                        strDealerCode});
            // Casts the single returned value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RepairItemCheckOutSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode) {
            // Delegates to the state-taking overload with userState set to null.
            this.RepairItemCheckOutSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RepairItemCheckOutSearchForManagerAsync(int employeeID, int siteid, string DefectRef, string Customer, string PhoneNo, System.DateTime DateFrom, System.DateTime DateTO, string TrackableNo, string strDealerCode, object userState) {
            // The check-out callback is created once per proxy instance and then kept.
            if ((this.RepairItemCheckOutSearchForManagerOperationCompleted == null)) {
                this.RepairItemCheckOutSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRepairItemCheckOutSearchForManagerOperationCompleted);
            }
            // Same nine values in the same order as the blocking check-out search.
            this.InvokeAsync("RepairItemCheckOutSearchForManager", new object[] {
                        employeeID,
                        siteid,
                        DefectRef,
                        Customer,
                        PhoneNo,
                        DateFrom,
                        DateTO,
                        TrackableNo,
                        strDealerCode}, this.RepairItemCheckOutSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives check-out completions and forwards them in typed form.
        /// </summary>
        private void OnRepairItemCheckOutSearchForManagerOperationCompleted(object arg) {
            // Guard against raising the completion with no subscriber.
            if ((this.RepairItemCheckOutSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState reach the handler unchanged.
                this.RepairItemCheckOutSearchForManagerCompleted(this, new RepairItemCheckOutSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForDespatchWithRange" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForDespatchWithRange(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Eleven values describe the despatch range. StartSerial, EndSerial and RangeQty
            // travel as sent, and TrackableIDList is a single string. Nothing in this proxy checks
            // that the serials or the quantity agree with each other.
            object[] results = this.Invoke("TrackableItemListForDespatchWithRange", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode});
            // Returns the DataSet from the first result slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListForDespatchWithRangeAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Forwards with a null userState.
            this.TrackableItemListForDespatchWithRangeAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListForDespatchWithRangeAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode, object userState) {
            // The despatch-range callback is built lazily and reused for every later asynchronous
            // range query.
            if ((this.TrackableItemListForDespatchWithRangeOperationCompleted == null)) {
                this.TrackableItemListForDespatchWithRangeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForDespatchWithRangeOperationCompleted);
            }
            // Eleven-element array in the same order as the blocking despatch query.
            this.InvokeAsync("TrackableItemListForDespatchWithRange", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode}, this.TrackableItemListForDespatchWithRangeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for despatch-range queries. It turns the posted outcome into typed
        /// event arguments.
        /// </summary>
        private void OnTrackableItemListForDespatchWithRangeOperationCompleted(object arg) {
            // Drops the outcome when no handler is attached.
            if ((this.TrackableItemListForDespatchWithRangeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the despatch-range event arguments from the posted result.
                this.TrackableItemListForDespatchWithRangeCompleted(this, new TrackableItemListForDespatchWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBook", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchChannelWithPriceBook(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Packs all 38 search inputs in parameter order, from sName through DealerCode.
            // bActive is sent as an int, while IsSharerTariff and IsPurchasedByCustomer are sent
            // as bools. Adding or moving a parameter means changing this array, the method
            // signature and both asynchronous overloads together.
            object[] results = this.Invoke("ProductSearchChannelWithPriceBook", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerID,
                        DealerCode});
            // The first result is cast to DataSet and returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Passes the 38 inputs plus a null userState, making 39 arguments, to the overload
            // below.
            this.ProductSearchChannelWithPriceBookAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode, object userState) {
            // The price-book callback is created on the first asynchronous search and shared
            // afterwards.
            if ((this.ProductSearchChannelWithPriceBookOperationCompleted == null)) {
                this.ProductSearchChannelWithPriceBookOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelWithPriceBookOperationCompleted);
            }
            // The 38-value array must stay identical in order to the blocking form's. A mismatch
            // would only show up as wrong filter values on the server side.
            this.InvokeAsync("ProductSearchChannelWithPriceBook", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerID,
                        DealerCode}, this.ProductSearchChannelWithPriceBookOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for the DataSet form of the price-book search.
        /// </summary>
        private void OnProductSearchChannelWithPriceBookOperationCompleted(object arg) {
            // No subscriber means no work and no observed error.
            if ((this.ProductSearchChannelWithPriceBookCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw outcome in the price-book event-argument type.
                this.ProductSearchChannelWithPriceBookCompleted(this, new ProductSearchChannelWithPriceBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBookByte" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductSearchChannelWithPriceBookByte(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Same 38 inputs as the DataSet form, sent under the Byte operation name. The return
            // attribute above makes the reply element base64 text, which the serializer decodes
            // into a byte array.
            object[] results = this.Invoke("ProductSearchChannelWithPriceBookByte", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerID,
                        DealerCode});
            // Index 0 holds the decoded bytes. Their layout is whatever the server produced, and
            // this proxy does not interpret it.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode) {
            // Null userState convenience overload for the byte-array price-book search.
            this.ProductSearchChannelWithPriceBookByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSearchChannelWithPriceBookByteAsync(string sName, string sProductCode, string sManufacturer, int iSupplierID, string sAccCode, int bActive, int iProductClassID, int iProductCategoryID, string sBarcode, string sDescription, int iDepartmentID, string sAttribute, int iCountryID, int iSiteID, int iProductHandsetID, int iProductTariffID, int SearchType, int ChannelID, int StockSiteID, int ConnectionDuration, int ManufacturerID, int NetworkID, int ServiceProviderID, int ProductID, int PriceTypeID, int ConnectionDefinitionID, bool IsSharerTariff, int TariffType, int CustomerID, string TrackableNumber, int BusinessTypeID, int FulfillmentSiteID, bool IsPurchasedByCustomer, System.DateTime DateFrom, System.DateTime DateTo, int PurchasedCustomerID, int DealerID, string DealerCode, object userState) {
            // The Byte form's callback is separate from the DataSet form's, so both searches can
            // run at once without sharing a completion path.
            if ((this.ProductSearchChannelWithPriceBookByteOperationCompleted == null)) {
                this.ProductSearchChannelWithPriceBookByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchChannelWithPriceBookByteOperationCompleted);
            }
            // Sends the 38 arguments in the blocking form's order, and completion arrives through
            // the Byte-specific callback.
            this.InvokeAsync("ProductSearchChannelWithPriceBookByte", new object[] {
                        sName,
                        sProductCode,
                        sManufacturer,
                        iSupplierID,
                        sAccCode,
                        bActive,
                        iProductClassID,
                        iProductCategoryID,
                        sBarcode,
                        sDescription,
                        iDepartmentID,
                        sAttribute,
                        iCountryID,
                        iSiteID,
                        iProductHandsetID,
                        iProductTariffID,
                        SearchType,
                        ChannelID,
                        StockSiteID,
                        ConnectionDuration,
                        ManufacturerID,
                        NetworkID,
                        ServiceProviderID,
                        ProductID,
                        PriceTypeID,
                        ConnectionDefinitionID,
                        IsSharerTariff,
                        TariffType,
                        CustomerID,
                        TrackableNumber,
                        BusinessTypeID,
                        FulfillmentSiteID,
                        IsPurchasedByCustomer,
                        DateFrom,
                        DateTo,
                        PurchasedCustomerID,
                        DealerID,
                        DealerCode}, this.ProductSearchChannelWithPriceBookByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion method for the byte-array price-book search.
        /// </summary>
        private void OnProductSearchChannelWithPriceBookByteOperationCompleted(object arg) {
            // The outcome is ignored when nothing has subscribed.
            if ((this.ProductSearchChannelWithPriceBookByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed event arguments carry the raw results, with the byte array still
                // inside Results until the handler reads it.
                this.ProductSearchChannelWithPriceBookByteCompleted(this, new ProductSearchChannelWithPriceBookByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItemWithTrackableRan" +
            "geByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ListDealerReturnItemWithTrackableRangeByte(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Seven values: DealerID first and strDealerCode last, with the serial range,
            // quantity, format and ID list in between. The server receives them as sent.
            object[] results = this.Invoke("ListDealerReturnItemWithTrackableRangeByte", new object[] {
                        DealerID,
                        StartSerial,
                        EndSerial,
                        RangeQty,
                        TrackableFormatID,
                        TrackableIDList,
                        strDealerCode});
            // The base64 reply element has already been decoded, so index 0 is the byte array
            // itself.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ListDealerReturnItemWithTrackableRangeByteAsync(int DealerID, string StartSerial, string EndSerial, int RangeQty, int TrackableFormatID, string TrackableIDList, string strDealerCode) {
            // Forwards the seven inputs with a null userState. A call started this way cannot be
            // cancelled selectively.
            this.ListDealerReturnItemWithTrackableRangeByteAsync(DealerID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, null);
        }
    }
}
