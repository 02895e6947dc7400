/*
 * Forwards calls to a remote SOAP web service, one public method per service operation, and
 * returns the service's reply: a DataSet for most operations and a bool for the two statement
 * reversal calls. A synchronous method packs its arguments into an object array in declared order,
 * calls the inherited Invoke with the operation name, and casts element 0 of the returned array.
 * Most operations also have an async pair: the short overload passes a null user state to the long
 * one, which lazily stores a SendOrPostCallback in a field and calls InvokeAsync with it. When the
 * call finishes, a private On...Completed method turns the untyped completion data into a typed
 * event, so a handler must be subscribed by the time the call completes or the result is lost.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Runs through a SendOrPostCallback once an asynchronous call finishes. The protocol base
        /// passes an InvokeCompletedEventArgs as arg, which is why the object is cast without a
        /// type check.
        /// </summary>
        private void OnShiftOpenUpdateOperationCompleted(object arg) {
            // With no subscriber, the completion is dropped and nothing is thrown, including any
            // error it carries. A caller who forgets to subscribe never learns whether the call
            // succeeded.
            if ((this.ShiftOpenUpdateCompleted != null)) {
                // InvokeCompletedEventArgs carries the raw results array, the exception if the
                // call failed, the cancelled flag and the caller's user state.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args are built from the same four values in the same order. The proxy
                // itself is passed as sender, so one handler can serve several proxy instances by
                // checking sender.
                this.ShiftOpenUpdateCompleted(this, new ShiftOpenUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftEndUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // The string must equal the name of this C# method, because Invoke finds the method by
            // that name to read its SOAP attribute and parameter list. The array elements are then
            // matched to those parameters by position, so dsChanges must stay first and
            // strDealerCode second. Invoke blocks the calling thread until the reply arrives or
            // the proxy's Timeout (100000 ms by default) runs out.
            object[] results = this.Invoke("ShiftEndUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Invoke returns the return value at index 0, followed by any out or ref values; with
            // no out parameters here the array has one element. A SOAP fault surfaces earlier as a
            // SoapException thrown by Invoke, and a transport failure as a WebException, so this
            // cast runs only on a reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftEndUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // A null user state means the completion event cannot tell this call apart from others
            // started the same way. Use the longer overload with a distinct object when several
            // calls may be in flight at once.
            this.ShiftEndUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftEndUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback delegate is created on the first asynchronous call and kept in a field,
            // so later calls reuse the same delegate instead of allocating a new one.
            if ((this.ShiftEndUpdateOperationCompleted == null)) {
                this.ShiftEndUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftEndUpdateOperationCompleted);
            }
            // InvokeAsync returns at once and runs the request in the background. The callback is
            // posted through the synchronization context captured at this call, so in a UI app the
            // completion handler runs on the calling UI thread. userState travels unchanged to the
            // completion args and is also the key CancelAsync takes to cancel this call.
            this.InvokeAsync("ShiftEndUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ShiftEndUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Unpacks the ShiftEndUpdate completion. Element 0 of the results is the DataSet the
        /// server returned; when Error is set or Cancelled is true, the reply should not be read.
        /// </summary>
        private void OnShiftEndUpdateOperationCompleted(object arg) {
            if ((this.ShiftEndUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ShiftEndUpdateCompleted(this, new ShiftEndUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReportSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftReportSelect(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode) {
            // Eight values go out in this exact order: two DateTimes, four ints, a bool and the
            // dealer code string. Invoke names each element after the parameter at the same
            // position, so a reorder here would not be caught by the compiler. For example, with
            // intRegionID 3 and intSiteID 7, listing intSiteID first would send region 7 and site
            // 3.
            object[] results = this.Invoke("ShiftReportSelect", new object[] {
                        dtFromDate,
                        dtToDate,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        blFilterByDate,
                        strDealerCode});
            // The DateTime bounds are serialized as xsd:dateTime, so the Kind of dtFromDate and
            // dtToDate decides whether a time zone offset is written. Mixing a Local and a Utc
            // value sends the two bounds with different offsets.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftReportSelectAsync(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode) {
            // Like every short async overload here, this only appends a null user state. No checks
            // happen on the client, so zero or negative IDs and an empty dealer code reach the
            // service exactly as given.
            this.ShiftReportSelectAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftReportSelectAsync(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode, object userState) {
            // The null check keeps one delegate per operation for the life of the proxy instance,
            // because the field is assigned only when still empty.
            if ((this.ShiftReportSelectOperationCompleted == null)) {
                this.ShiftReportSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftReportSelectOperationCompleted);
            }
            // This array must mirror the parameter list of the synchronous ShiftReportSelect, not
            // of this overload, because InvokeAsync looks that method up by name and uses its
            // signature. userState is not part of the array and never reaches the server.
            this.InvokeAsync("ShiftReportSelect", new object[] {
                        dtFromDate,
                        dtToDate,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        blFilterByDate,
                        strDealerCode}, this.ShiftReportSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for ShiftReportSelect. On success, the typed args receive the report DataSet
        /// at results index 0.
        /// </summary>
        private void OnShiftReportSelectOperationCompleted(object arg) {
            if ((this.ShiftReportSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is raised from inside this posted callback, so an exception thrown by
                // a subscriber propagates from here. It does not go back to the code that called
                // ShiftReportSelectAsync, which has already returned.
                this.ShiftReportSelectCompleted(this, new ShiftReportSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReprintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftReprintSelect(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode) {
            // Two date ranges travel together, each with its own flag. Both ranges are always
            // placed in the array even when their flag is false, so a caller must still supply
            // four DateTime values, since the parameters cannot be null.
            object[] results = this.Invoke("ShiftReprintSelect", new object[] {
                        dtFromShiftStartDate,
                        dtToShiftStartDate,
                        dtFromShiftCloseDate,
                        dtToShiftCloseDate,
                        intSiteID,
                        bFilterByShiftStartDate,
                        bFilterByShiftCloseDate,
                        strDealerCode});
            // The returned DataSet is rebuilt on the client from the schema and rows in the reply.
            // It is a new object, unrelated to any DataSet the caller already holds.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftReprintSelectAsync(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode) {
            this.ShiftReprintSelectAsync(dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftReprintSelectAsync(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode, object userState) {
            if ((this.ShiftReprintSelectOperationCompleted == null)) {
                this.ShiftReprintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftReprintSelectOperationCompleted);
            }
            // Indexes 0 to 3 hold the start and close date bounds, 4 the site ID, 5 and 6 the two
            // flags, and 7 the dealer code. This matches the synchronous method's order exactly.
            this.InvokeAsync("ShiftReprintSelect", new object[] {
                        dtFromShiftStartDate,
                        dtToShiftStartDate,
                        dtFromShiftCloseDate,
                        dtToShiftCloseDate,
                        intSiteID,
                        bFilterByShiftStartDate,
                        bFilterByShiftCloseDate,
                        strDealerCode}, this.ShiftReprintSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for ShiftReprintSelect. It delivers the reprint DataSet, or the error, to
        /// whoever handles ShiftReprintSelectCompleted.
        /// </summary>
        private void OnShiftReprintSelectOperationCompleted(object arg) {
            if ((this.ShiftReprintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ShiftReprintSelectCompleted(this, new ShiftReprintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashList(int ShiftID, string strDealerCode) {
            // ShiftID and the dealer code are the only inputs. A ShiftID of 0 or below is sent
            // unchanged, since nothing here checks it.
            object[] results = this.Invoke("ShiftPettyCashList", new object[] {
                        ShiftID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashListAsync(int ShiftID, string strDealerCode) {
            // The user state is fixed at null, so a CancelAsync call cannot single out this
            // request.
            this.ShiftPettyCashListAsync(ShiftID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashListAsync(int ShiftID, string strDealerCode, object userState) {
            if ((this.ShiftPettyCashListOperationCompleted == null)) {
                this.ShiftPettyCashListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashListOperationCompleted);
            }
            // Because the callback and userState are separate arguments to InvokeAsync, the server
            // sees only ShiftID and strDealerCode.
            this.InvokeAsync("ShiftPettyCashList", new object[] {
                        ShiftID,
                        strDealerCode}, this.ShiftPettyCashListOperationCompleted, userState);
        }
        
        private void OnShiftPettyCashListOperationCompleted(object arg) {
            if ((this.ShiftPettyCashListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ShiftPettyCashListCompleted(this, new ShiftPettyCashListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashListForShiftPettyCashID" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashListForShiftPettyCashID(int ShiftID, int ShiftPettyCashID, string strDealerCode) {
            // ShiftID comes first and ShiftPettyCashID second. Both are int, so swapping them in
            // this array would compile and send each ID under the other's element name.
            object[] results = this.Invoke("ShiftPettyCashListForShiftPettyCashID", new object[] {
                        ShiftID,
                        ShiftPettyCashID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashListForShiftPettyCashIDAsync(int ShiftID, int ShiftPettyCashID, string strDealerCode) {
            this.ShiftPettyCashListForShiftPettyCashIDAsync(ShiftID, ShiftPettyCashID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashListForShiftPettyCashIDAsync(int ShiftID, int ShiftPettyCashID, string strDealerCode, object userState) {
            if ((this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted == null)) {
                this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashListForShiftPettyCashIDOperationCompleted);
            }
            // The order must match the synchronous method as well: ShiftID at index 0,
            // ShiftPettyCashID at 1, and the dealer code at 2.
            this.InvokeAsync("ShiftPettyCashListForShiftPettyCashID", new object[] {
                        ShiftID,
                        ShiftPettyCashID,
                        strDealerCode}, this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted, userState);
        }
        
        private void OnShiftPettyCashListForShiftPettyCashIDOperationCompleted(object arg) {
            if ((this.ShiftPettyCashListForShiftPettyCashIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The long typed-args class name mirrors the operation name. Handlers for this
                // event receive the DataSet filtered to one petty cash entry within the shift.
                this.ShiftPettyCashListForShiftPettyCashIDCompleted(this, new ShiftPettyCashListForShiftPettyCashIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized whole, schema included, into the request body, so the
            // request grows with every table and row it holds.
            object[] results = this.Invoke("ShiftPettyCashSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is a separate DataSet from dsChanges. Nothing here merges it back, so
            // values the service fills in are visible only in the returned object.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ShiftPettyCashSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Same lazy setup as the other async calls. The field stays set after the first call,
            // so later calls skip the allocation.
            if ((this.ShiftPettyCashSaveOperationCompleted == null)) {
                this.ShiftPettyCashSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashSaveOperationCompleted);
            }
            this.InvokeAsync("ShiftPettyCashSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ShiftPettyCashSaveOperationCompleted, userState);
        }
        
        private void OnShiftPettyCashSaveOperationCompleted(object arg) {
            if ((this.ShiftPettyCashSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A failed save arrives here with Error set. That exception is not thrown anywhere
                // by this method; a subscriber sees it only through the event args.
                this.ShiftPettyCashSaveCompleted(this, new ShiftPettyCashSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExpectedCommissionReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExpectedCommissionReport(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID) {
            // ChannelID, NetwrkID and ConnectionTypeID are short, so a caller holding int IDs must
            // cast. An unchecked cast of 40000 gives -25536, which would be sent as that negative
            // value.
            object[] results = this.Invoke("ExpectedCommissionReport", new object[] {
                        FromDate,
                        ToDate,
                        ChannelID,
                        NetwrkID,
                        ConnectionTypeID,
                        strDealerCode,
                        dealerID,
                        EmployeeID});
            // The report comes back as one DataSet; any number of tables and rows the service
            // chose to return travel inside it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExpectedCommissionReportAsync(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID) {
            this.ExpectedCommissionReportAsync(FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID, null);
        }
        
        /// <remarks/>
        public void ExpectedCommissionReportAsync(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID, object userState) {
            if ((this.ExpectedCommissionReportOperationCompleted == null)) {
                this.ExpectedCommissionReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExpectedCommissionReportOperationCompleted);
            }
            // dealerID (int) and strDealerCode are both sent, at indexes 6 and 5. Nothing here
            // checks that they describe the same dealer.
            this.InvokeAsync("ExpectedCommissionReport", new object[] {
                        FromDate,
                        ToDate,
                        ChannelID,
                        NetwrkID,
                        ConnectionTypeID,
                        strDealerCode,
                        dealerID,
                        EmployeeID}, this.ExpectedCommissionReportOperationCompleted, userState);
        }
        
        private void OnExpectedCommissionReportOperationCompleted(object arg) {
            if ((this.ExpectedCommissionReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Completion for the expected commission report. This is where an async caller
                // reads the report rows or the failure.
                this.ExpectedCommissionReportCompleted(this, new ExpectedCommissionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementSearch(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode) {
            // sStatementRef and strDealerCode are both strings, at indexes 0 and 4. Swapping them
            // would still compile, and the service would receive the dealer code as the statement
            // reference.
            object[] results = this.Invoke("CommissionStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        dtStatementStartDate,
                        dtStatementEndDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementSearchAsync(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode) {
            // Delegates with a null user state. The search arguments pass through untouched.
            this.CommissionStatementSearchAsync(sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementSearchAsync(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode, object userState) {
            if ((this.CommissionStatementSearchOperationCompleted == null)) {
                this.CommissionStatementSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementSearchOperationCompleted);
            }
            // The two DateTime bounds sit at indexes 2 and 3, between the provider ID and the
            // dealer code.
            this.InvokeAsync("CommissionStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        dtStatementStartDate,
                        dtStatementEndDate,
                        strDealerCode}, this.CommissionStatementSearchOperationCompleted, userState);
        }
        
        private void OnCommissionStatementSearchOperationCompleted(object arg) {
            if ((this.CommissionStatementSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionStatementSearchCompleted(this, new CommissionStatementSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionRecentStatementSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionRecentStatementSearch(string sStatementRef, int iServiceProvider, int RecentStatement, string strDealerCode) {
            // RecentStatement is sent as a plain int alongside the statement reference and
            // provider. The proxy gives that count no meaning or limit of its own.
            object[] results = this.Invoke("CommissionRecentStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        RecentStatement,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionRecentStatementSearchAsync(string sStatementRef, int iServiceProvider, int RecentStatement, string strDealerCode) {
            this.CommissionRecentStatementSearchAsync(sStatementRef, iServiceProvider, RecentStatement, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionRecentStatementSearchAsync(string sStatementRef, int iServiceProvider, int RecentStatement, string strDealerCode, object userState) {
            if ((this.CommissionRecentStatementSearchOperationCompleted == null)) {
                this.CommissionRecentStatementSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionRecentStatementSearchOperationCompleted);
            }
            // Same four values in the same order as the synchronous call, so that InvokeAsync can
            // pair them with that method's parameters.
            this.InvokeAsync("CommissionRecentStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        RecentStatement,
                        strDealerCode}, this.CommissionRecentStatementSearchOperationCompleted, userState);
        }
        
        private void OnCommissionRecentStatementSearchOperationCompleted(object arg) {
            if ((this.CommissionRecentStatementSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionRecentStatementSearchCompleted(this, new CommissionRecentStatementSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementWithNetworkList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementWithNetworkList(int iConnectionStatementID, string strDealerCode) {
            // Under the wrapped literal style, each parameter name becomes the element name on the
            // wire. Renaming iConnectionStatementID in the synchronous signature would change what
            // the service receives, even though no caller code breaks.
            object[] results = this.Invoke("CommissionStatementWithNetworkList", new object[] {
                        iConnectionStatementID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementWithNetworkListAsync(int iConnectionStatementID, string strDealerCode) {
            this.CommissionStatementWithNetworkListAsync(iConnectionStatementID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementWithNetworkListAsync(int iConnectionStatementID, string strDealerCode, object userState) {
            // Created once per proxy instance. A new proxy starts with the field empty again.
            if ((this.CommissionStatementWithNetworkListOperationCompleted == null)) {
                this.CommissionStatementWithNetworkListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementWithNetworkListOperationCompleted);
            }
            this.InvokeAsync("CommissionStatementWithNetworkList", new object[] {
                        iConnectionStatementID,
                        strDealerCode}, this.CommissionStatementWithNetworkListOperationCompleted, userState);
        }
        
        private void OnCommissionStatementWithNetworkListOperationCompleted(object arg) {
            if ((this.CommissionStatementWithNetworkListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionStatementWithNetworkListCompleted(this, new CommissionStatementWithNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed statement data and returns whatever DataSet the service answers
            // with, using the same request and reply shape as the petty cash save.
            object[] results = this.Invoke("CommissionStatementSave", new object[] {
                        dsChanges,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.CommissionStatementSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.CommissionStatementSaveOperationCompleted == null)) {
                this.CommissionStatementSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementSaveOperationCompleted);
            }
            // The completion for this save is reported only through
            // CommissionStatementSaveCompleted.
            this.InvokeAsync("CommissionStatementSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CommissionStatementSaveOperationCompleted, userState);
        }
        
        private void OnCommissionStatementSaveOperationCompleted(object arg) {
            if ((this.CommissionStatementSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionStatementSaveCompleted(this, new CommissionStatementSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCommissionDisputeSummary", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCommissionDisputeSummary(int ServiceProviderID, System.DateTime fromdate, string strDealerCode) {
            // Only a lower date bound, fromdate, is sent; the request carries no upper bound.
            object[] results = this.Invoke("ListCommissionDisputeSummary", new object[] {
                        ServiceProviderID,
                        fromdate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCommissionDisputeSummaryAsync(int ServiceProviderID, System.DateTime fromdate, string strDealerCode) {
            this.ListCommissionDisputeSummaryAsync(ServiceProviderID, fromdate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCommissionDisputeSummaryAsync(int ServiceProviderID, System.DateTime fromdate, string strDealerCode, object userState) {
            if ((this.ListCommissionDisputeSummaryOperationCompleted == null)) {
                this.ListCommissionDisputeSummaryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCommissionDisputeSummaryOperationCompleted);
            }
            // Order matters here too: ServiceProviderID at index 0, fromdate at 1 and the dealer
            // code at 2.
            this.InvokeAsync("ListCommissionDisputeSummary", new object[] {
                        ServiceProviderID,
                        fromdate,
                        strDealerCode}, this.ListCommissionDisputeSummaryOperationCompleted, userState);
        }
        
        private void OnListCommissionDisputeSummaryOperationCompleted(object arg) {
            if ((this.ListCommissionDisputeSummaryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListCommissionDisputeSummaryCompleted(this, new ListCommissionDisputeSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementListByCommissionPaym" +
            "entID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementListByCommissionPaymentID(int iCommissionPaymentID, string strDealerCode) {
            // iCommissionPaymentID is the lookup key sent with the dealer code. The reply DataSet
            // is returned as received.
            object[] results = this.Invoke("CommissionStatementListByCommissionPaymentID", new object[] {
                        iCommissionPaymentID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementListByCommissionPaymentIDAsync(int iCommissionPaymentID, string strDealerCode) {
            this.CommissionStatementListByCommissionPaymentIDAsync(iCommissionPaymentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementListByCommissionPaymentIDAsync(int iCommissionPaymentID, string strDealerCode, object userState) {
            if ((this.CommissionStatementListByCommissionPaymentIDOperationCompleted == null)) {
                this.CommissionStatementListByCommissionPaymentIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementListByCommissionPaymentIDOperationCompleted);
            }
            // Two values only. The user state stays on the client for matching the completion.
            this.InvokeAsync("CommissionStatementListByCommissionPaymentID", new object[] {
                        iCommissionPaymentID,
                        strDealerCode}, this.CommissionStatementListByCommissionPaymentIDOperationCompleted, userState);
        }
        
        private void OnCommissionStatementListByCommissionPaymentIDOperationCompleted(object arg) {
            if ((this.CommissionStatementListByCommissionPaymentIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommissionStatementListByCommissionPaymentIDCompleted(this, new CommissionStatementListByCommissionPaymentIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReverseCommissionStatement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ReverseCommissionStatement(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode) {
            // Unlike the DataSet calls, this reply is unboxed to bool. A false reply returns
            // normally, while a fault throws SoapException from Invoke, so the two outcomes reach
            // the caller by different paths.
            object[] results = this.Invoke("ReverseCommissionStatement", new object[] {
                        CommissionStatementID,
                        ReverseEmployeeID,
                        strDealerCode});
            // The unbox requires the reply at index 0 to be a boxed bool, which is how the
            // serializer hands back a bool return value.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ReverseCommissionStatementAsync(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode) {
            this.ReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReverseCommissionStatementAsync(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode, object userState) {
            if ((this.ReverseCommissionStatementOperationCompleted == null)) {
                this.ReverseCommissionStatementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReverseCommissionStatementOperationCompleted);
            }
            // ReverseEmployeeID travels at index 1, between the statement ID and the dealer code.
            // Both IDs are int, so their order is not checked by the compiler.
            this.InvokeAsync("ReverseCommissionStatement", new object[] {
                        CommissionStatementID,
                        ReverseEmployeeID,
                        strDealerCode}, this.ReverseCommissionStatementOperationCompleted, userState);
        }
        
        private void OnReverseCommissionStatementOperationCompleted(object arg) {
            if ((this.ReverseCommissionStatementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the results array whose element 0 is the boxed bool reply.
                this.ReverseCommissionStatementCompleted(this, new ReverseCommissionStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QuickReverseCommissionStatement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool QuickReverseCommissionStatement(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode) {
            // Takes the same parameters and returns the same reply type as
            // ReverseCommissionStatement. Only the operation name and SOAP action differ, so this
            // string alone selects which service operation runs.
            object[] results = this.Invoke("QuickReverseCommissionStatement", new object[] {
                        CommissionStatementID,
                        ReverseEmployeeID,
                        strDealerCode});
            // A true or false answer comes straight from the service; the proxy does not interpret
            // it.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void QuickReverseCommissionStatementAsync(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode) {
            // Forwards with a null user state, like the other short overloads.
            this.QuickReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void QuickReverseCommissionStatementAsync(int CommissionStatementID, int ReverseEmployeeID, string strDealerCode, object userState) {
            // The callback field for this operation is filled on first use and reused afterwards.
            if ((this.QuickReverseCommissionStatementOperationCompleted == null)) {
                this.QuickReverseCommissionStatementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnQuickReverseCommissionStatementOperationCompleted);
            }
            // Returns immediately without a reply. The bool result reaches the caller only through
            // the callback stored in QuickReverseCommissionStatementOperationCompleted, never as a
            // return value.
            this.InvokeAsync("QuickReverseCommissionStatement", new object[] {
                        CommissionStatementID,
                        ReverseEmployeeID,
                        strDealerCode}, this.QuickReverseCommissionStatementOperationCompleted, userState);
        }
    }
}
