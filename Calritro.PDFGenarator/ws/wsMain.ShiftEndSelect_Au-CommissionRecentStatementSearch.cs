/*
 * Acts as a SOAP client for a remote service that handles opening and closing shifts, shift
 * reports and reprints, petty cash, and commission reports. The values passed back are DataSet
 * objects and, in one case, an int. Synchronous methods pass their arguments to the inherited
 * Invoke, which sends the request and blocks until the reply arrives, then cast the first element
 * of the returned array. Most asynchronous calls use a pair of overloads: the short one forwards a
 * null userState, and the long one creates its SendOrPostCallback field on first use before
 * passing everything to InvokeAsync. When a call finishes, the framework calls the matching
 * private On...OperationCompleted method, which wraps the raw completion data in a typed args
 * object and raises the public ...Completed event. Handlers therefore have to be attached before
 * an async call starts, or its result is dropped.
 */
namespace Calritro.PDFGenarator.ws {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion delegate for ShiftEndSelectAsync. It stays null until that method's first
        /// call builds it, and from then on the same delegate serves every later call on this proxy
        /// instance.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftEndSelectOperationCompleted;
        
        /// <summary>
        /// Same lazily built delegate, used for ShiftEndSelect_Au async calls and bound to
        /// OnShiftEndSelect_AuOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftEndSelect_AuOperationCompleted;
        
        /// <summary>
        /// Created on the first ShiftLastSelectAsync call and reused for all later ones on this
        /// instance.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftLastSelectOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftLastestIDSelectAsync, whose completion carries an int
        /// rather than a DataSet.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftLastestIDSelectOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftOpenUpdateAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftOpenUpdateOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftEndUpdateAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftEndUpdateOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftReportSelectAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftReportSelectOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftReprintSelectAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftReprintSelectOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftPettyCashListAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftPettyCashListOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftPettyCashListForShiftPettyCashIDAsync, created on first
        /// use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftPettyCashListForShiftPettyCashIDOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ShiftPettyCashSaveAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ShiftPettyCashSaveOperationCompleted;
        
        /// <summary>
        /// Completion delegate for ExpectedCommissionReportAsync, created on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ExpectedCommissionReportOperationCompleted;
        
        /// <summary>
        /// Completion delegate for CommissionStatementSearchAsync, created on first use and then
        /// shared by every later call.
        /// </summary>
        private System.Threading.SendOrPostCallback CommissionStatementSearchOperationCompleted;
        
        /// <remarks/>
        public event ShiftEndSelectCompletedEventHandler ShiftEndSelectCompleted;

        /// <remarks/>
        public event ShiftEndSelect_AuCompletedEventHandler ShiftEndSelect_AuCompleted;
        
        /// <remarks/>
        public event ShiftLastSelectCompletedEventHandler ShiftLastSelectCompleted;
        
        /// <remarks/>
        public event ShiftLastestIDSelectCompletedEventHandler ShiftLastestIDSelectCompleted;
        
        /// <remarks/>
        public event ShiftOpenUpdateCompletedEventHandler ShiftOpenUpdateCompleted;
        
        /// <remarks/>
        public event ShiftEndUpdateCompletedEventHandler ShiftEndUpdateCompleted;
        
        /// <remarks/>
        public event ShiftReportSelectCompletedEventHandler ShiftReportSelectCompleted;
        
        /// <remarks/>
        public event ShiftReprintSelectCompletedEventHandler ShiftReprintSelectCompleted;
        
        /// <remarks/>
        public event ShiftPettyCashListCompletedEventHandler ShiftPettyCashListCompleted;
        
        /// <remarks/>
        public event ShiftPettyCashListForShiftPettyCashIDCompletedEventHandler ShiftPettyCashListForShiftPettyCashIDCompleted;
        
        /// <remarks/>
        public event ShiftPettyCashSaveCompletedEventHandler ShiftPettyCashSaveCompleted;
        
        /// <remarks/>
        public event ExpectedCommissionReportCompletedEventHandler ExpectedCommissionReportCompleted;
        
        /// <remarks/>
        public event CommissionStatementSearchCompletedEventHandler CommissionStatementSearchCompleted;
        
        /// <remarks/>
        public void ShiftEndSelectAsync(int ShiftID, int SiteID, int WorkstationID, string strDealerCode, object userState) {
            // The delegate is created only once, on the first call. Later calls reuse it, so every
            // concurrent ShiftEndSelect call on this proxy completes through the same method, and
            // userState is the only way to tell them apart.
            if ((this.ShiftEndSelectOperationCompleted == null)) {
                // Binding to an instance method ties the callback to this proxy, so the completion
                // raises this instance's event rather than another's.
                this.ShiftEndSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftEndSelectOperationCompleted);
            }
            // The operation name must match a method of this class that carries a SOAP method
            // attribute, because the framework builds the message from that method's description.
            // The array is positional and must follow its parameter order.
            this.InvokeAsync("ShiftEndSelect", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        strDealerCode}, this.ShiftEndSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// InvokeAsync posts the completion through an AsyncOperation created when the call starts.
        /// In a UI application this method therefore runs on the thread that made the call, so
        /// handlers can touch controls directly.
        /// </summary>
        private void OnShiftEndSelectOperationCompleted(object arg) {
            // With no handler attached, the result and any error or cancellation are silently
            // discarded; nothing is thrown to the caller.
            if ((this.ShiftEndSelectCompleted != null)) {
                // The posted argument is always the InvokeCompletedEventArgs the framework built
                // for this call, so the cast relies on that contract.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The whole Results array is handed over, together with Error, Cancelled and the
                // caller's userState, so a handler can match the completion to the call that
                // started it.
                this.ShiftEndSelectCompleted(this, new ShiftEndSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndSelect_Au", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftEndSelect_Au(int ShiftID, int SiteID, int WorkstationID, string strDealerCode) {
            // Because of the SOAP header attribute above, Invoke reads the
            // cCalritroAuthenticationValue member of this proxy and sends it as a SOAP header. Of
            // the methods shown, only this one declares a header. Invoke blocks the calling
            // thread; a SOAP fault surfaces as a SoapException and a transport failure as a
            // WebException.
            object[] results = this.Invoke("ShiftEndSelect_Au", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        strDealerCode});
            // For a wrapped, literal call the return value is the first element of the results
            // array. The cast throws InvalidCastException if the reply deserializes to anything
            // other than a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftEndSelect_AuAsync(int ShiftID, int SiteID, int WorkstationID, string strDealerCode) {
            // Forwards a null userState. Several such calls may be pending at once, but none of
            // them can be singled out by CancelAsync, which matches pending calls by their state
            // object.
            this.ShiftEndSelect_AuAsync(ShiftID, SiteID, WorkstationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftEndSelect_AuAsync(int ShiftID, int SiteID, int WorkstationID, string strDealerCode, object userState) {
            // Lazily creates the completion delegate for ShiftEndSelect_Au, so the first async
            // call pays for the allocation and later ones reuse it.
            if ((this.ShiftEndSelect_AuOperationCompleted == null)) {
                this.ShiftEndSelect_AuOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftEndSelect_AuOperationCompleted);
            }
            // The async path resolves the same method as the synchronous ShiftEndSelect_Au,
            // including its SOAP header attribute. The header is therefore sent here too, and the
            // argument order must match that method's parameters.
            this.InvokeAsync("ShiftEndSelect_Au", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        strDealerCode}, this.ShiftEndSelect_AuOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called once for each finished ShiftEndSelect_Au request, whether it succeeded, failed or
        /// was cancelled.
        /// </summary>
        private void OnShiftEndSelect_AuOperationCompleted(object arg) {
            // Handlers attached after the call has finished do not see this result; only handlers
            // attached before it completes receive it.
            if ((this.ShiftEndSelect_AuCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args take the raw Results array; any failure travels in Error rather
                // than being thrown here.
                this.ShiftEndSelect_AuCompleted(this, new ShiftEndSelect_AuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftLastSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftLastSelect(int ShiftID, int SiteID, int WorkstationID, string strDealerCode) {
            // Takes the same four arguments as ShiftEndSelect_Au but declares no SOAP header, so
            // the request carries only the body. Reordering the array would send values under the
            // wrong parameter elements.
            object[] results = this.Invoke("ShiftLastSelect", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        strDealerCode});
            // The DataSet comes from the first element of the reply, with its schema and rows
            // rebuilt from the SOAP response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftLastSelectAsync(int ShiftID, int SiteID, int WorkstationID, string strDealerCode) {
            // Convenience overload that passes null as userState.
            this.ShiftLastSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftLastSelectAsync(int ShiftID, int SiteID, int WorkstationID, string strDealerCode, object userState) {
            // The first async ShiftLastSelect call creates the delegate; the field is never
            // cleared, so the callback lives as long as the proxy.
            if ((this.ShiftLastSelectOperationCompleted == null)) {
                this.ShiftLastSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftLastSelectOperationCompleted);
            }
            // Passing the field rather than a fresh delegate keeps all ShiftLastSelect completions
            // on OnShiftLastSelectOperationCompleted.
            this.InvokeAsync("ShiftLastSelect", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        strDealerCode}, this.ShiftLastSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the framework's generic completion data into the ShiftLastSelect-specific args
        /// type.
        /// </summary>
        private void OnShiftLastSelectOperationCompleted(object arg) {
            // No subscriber means the reply is dropped, including any fault the call raised.
            if ((this.ShiftLastSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args keep the cancellation flag, so a handler can tell a call stopped
                // through CancelAsync from one that failed.
                this.ShiftLastSelectCompleted(this, new ShiftLastSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftLastestIDSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ShiftLastestIDSelect(int ShiftID, int SiteID, int WorkstationID, bool bNotClosed, string strDealerCode) {
            // Five positional arguments; the bNotClosed flag is serialized as an XML boolean
            // between WorkstationID and strDealerCode, matching the method's parameter order.
            object[] results = this.Invoke("ShiftLastestIDSelect", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        bNotClosed,
                        strDealerCode});
            // The reply is unboxed directly to int, so the returned element must be a boxed int
            // exactly; any other numeric type would make the unboxing throw.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftLastestIDSelectAsync(int ShiftID, int SiteID, int WorkstationID, bool bNotClosed, string strDealerCode) {
            // Forwards with a null userState, so completions of these calls can only be told apart
            // by the order in which they arrive.
            this.ShiftLastestIDSelectAsync(ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftLastestIDSelectAsync(int ShiftID, int SiteID, int WorkstationID, bool bNotClosed, string strDealerCode, object userState) {
            // Same create-once step as the other async methods, applied to the
            // ShiftLastestIDSelect delegate.
            if ((this.ShiftLastestIDSelectOperationCompleted == null)) {
                this.ShiftLastestIDSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftLastestIDSelectOperationCompleted);
            }
            // bNotClosed keeps its position in the array; putting it after strDealerCode would
            // misalign every later element with the service's parameters.
            this.InvokeAsync("ShiftLastestIDSelect", new object[] {
                        ShiftID,
                        SiteID,
                        WorkstationID,
                        bNotClosed,
                        strDealerCode}, this.ShiftLastestIDSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a ShiftLastestIDSelect request ends and forwards the result to subscribers.
        /// </summary>
        private void OnShiftLastestIDSelectOperationCompleted(object arg) {
            // Reading the event into a condition and then invoking it is a check-then-call; with
            // no subscribers the call ends here.
            if ((this.ShiftLastestIDSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The int result stays boxed inside Results; unpacking it is left to the typed
                // args.
                this.ShiftLastestIDSelectCompleted(this, new ShiftLastestIDSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftOpenUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftOpenUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet is serialized with its schema and a diffgram, so row states such as
            // added, modified or deleted travel to the service with the data. Serializing it
            // leaves the caller's instance as it was.
            object[] results = this.Invoke("ShiftOpenUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is a separate object deserialized from the reply. The caller
            // has to merge it or replace the local copy to see any values the server changed.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftOpenUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Convenience overload with a null userState.
            this.ShiftOpenUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftOpenUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the ShiftOpenUpdate completion delegate on first use.
            if ((this.ShiftOpenUpdateOperationCompleted == null)) {
                this.ShiftOpenUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftOpenUpdateOperationCompleted);
            }
            // dsChanges is serialized when the request is built, so changing the DataSet while a
            // call is pending is a race with that serialization.
            this.InvokeAsync("ShiftOpenUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ShiftOpenUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ShiftOpenUpdateCompleted with the server's DataSet or the failure.
        /// </summary>
        private void OnShiftOpenUpdateOperationCompleted(object arg) {
            // Without a handler the outcome of the update is invisible to the caller, including
            // failures.
            if ((this.ShiftOpenUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The userState given to ShiftOpenUpdateAsync comes back unchanged in the typed
                // args.
                this.ShiftOpenUpdateCompleted(this, new ShiftOpenUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftEndUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Same DataSet round trip as ShiftOpenUpdate, under the ShiftEndUpdate operation name;
            // dsChanges goes first, followed by strDealerCode.
            object[] results = this.Invoke("ShiftEndUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is a new object; dsChanges is not updated in place by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftEndUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes null as userState to the full overload.
            this.ShiftEndUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftEndUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the ShiftEndUpdate delegate once and reuses it.
            if ((this.ShiftEndUpdateOperationCompleted == null)) {
                this.ShiftEndUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftEndUpdateOperationCompleted);
            }
            // The DataSet and dealer code are sent in the same order as in the synchronous
            // ShiftEndUpdate.
            this.InvokeAsync("ShiftEndUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ShiftEndUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion route for ShiftEndUpdate requests.
        /// </summary>
        private void OnShiftEndUpdateOperationCompleted(object arg) {
            // Skips building the typed args when nobody is listening.
            if ((this.ShiftEndUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error holds any SOAP or transport failure; the handler has to check it before
                // using the result.
                this.ShiftEndUpdateCompleted(this, new ShiftEndUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReportSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftReportSelect(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode) {
            // Both dates are always sent, even when blFilterByDate is false, so the caller must
            // supply valid DateTime values in every case. Each DateTime is serialized as
            // xs:dateTime, and its Kind decides whether an offset is written. Adjacent int and
            // DateTime parameters share types, so swapped arguments would compile without error.
            object[] results = this.Invoke("ShiftReportSelect", new object[] {
                        dtFromDate,
                        dtToDate,
                        intRegionID,
                        intSiteID,
                        intEmployeeGroupID,
                        intEmployeeID,
                        blFilterByDate,
                        strDealerCode});
            // Returns the report DataSet taken from the first element of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftReportSelectAsync(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode) {
            // Forwards all eight filter values plus a null userState.
            this.ShiftReportSelectAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftReportSelectAsync(System.DateTime dtFromDate, System.DateTime dtToDate, int intRegionID, int intSiteID, int intEmployeeGroupID, int intEmployeeID, bool blFilterByDate, string strDealerCode, object userState) {
            // Creates the ShiftReportSelect delegate on the first async request.
            if ((this.ShiftReportSelectOperationCompleted == null)) {
                this.ShiftReportSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftReportSelectOperationCompleted);
            }
            // Same eight values in the same order as the synchronous call; the from and to dates
            // must not be swapped, because the compiler cannot tell them apart.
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
        /// Runs when a ShiftReportSelect request ends and raises the report event.
        /// </summary>
        private void OnShiftReportSelectOperationCompleted(object arg) {
            // Without handlers, the report and any error are discarded.
            if ((this.ShiftReportSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the report results together with the caller's userState.
                this.ShiftReportSelectCompleted(this, new ShiftReportSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReprintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftReprintSelect(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode) {
            // Sends two date ranges, one for shift start and one for shift close, each with its
            // own flag. All four dates are sent whatever the flags hold. The four DateTime
            // parameters and two bools are neighbours of the same type, so their order in this
            // array is the only thing keeping them matched to the service's parameters.
            object[] results = this.Invoke("ShiftReprintSelect", new object[] {
                        dtFromShiftStartDate,
                        dtToShiftStartDate,
                        dtFromShiftCloseDate,
                        dtToShiftCloseDate,
                        intSiteID,
                        bFilterByShiftStartDate,
                        bFilterByShiftCloseDate,
                        strDealerCode});
            // The reprint data is the first element of the SOAP reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftReprintSelectAsync(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode) {
            // Forwards to the full overload with a null userState.
            this.ShiftReprintSelectAsync(dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftReprintSelectAsync(System.DateTime dtFromShiftStartDate, System.DateTime dtToShiftStartDate, System.DateTime dtFromShiftCloseDate, System.DateTime dtToShiftCloseDate, int intSiteID, bool bFilterByShiftStartDate, bool bFilterByShiftCloseDate, string strDealerCode, object userState) {
            // Creates the ShiftReprintSelect delegate on first use.
            if ((this.ShiftReprintSelectOperationCompleted == null)) {
                this.ShiftReprintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftReprintSelectOperationCompleted);
            }
            // The argument order here must stay identical to the synchronous ShiftReprintSelect; a
            // swapped date or flag would be serialized under the wrong element name.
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
        /// Completion route for ShiftReprintSelect.
        /// </summary>
        private void OnShiftReprintSelectOperationCompleted(object arg) {
            // No subscriber, no notification, and any failure is lost.
            if ((this.ShiftReprintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged.
                this.ShiftReprintSelectCompleted(this, new ShiftReprintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashList(int ShiftID, string strDealerCode) {
            // The smallest request here, carrying only a shift id and the dealer code.
            object[] results = this.Invoke("ShiftPettyCashList", new object[] {
                        ShiftID,
                        strDealerCode});
            // The petty cash entries come back as the first element of the reply, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashListAsync(int ShiftID, string strDealerCode) {
            // Convenience overload passing null as userState.
            this.ShiftPettyCashListAsync(ShiftID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashListAsync(int ShiftID, string strDealerCode, object userState) {
            // Creates the ShiftPettyCashList delegate on the first async call.
            if ((this.ShiftPettyCashListOperationCompleted == null)) {
                this.ShiftPettyCashListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashListOperationCompleted);
            }
            // ShiftID goes first and strDealerCode second, matching the synchronous method.
            this.InvokeAsync("ShiftPettyCashList", new object[] {
                        ShiftID,
                        strDealerCode}, this.ShiftPettyCashListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ShiftPettyCashListCompleted once for each finished request.
        /// </summary>
        private void OnShiftPettyCashListOperationCompleted(object arg) {
            // Nothing is raised when no handler is attached.
            if ((this.ShiftPettyCashListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results into ShiftPettyCashListCompletedEventArgs.
                this.ShiftPettyCashListCompleted(this, new ShiftPettyCashListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashListForShiftPettyCashID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashListForShiftPettyCashID(int ShiftID, int ShiftPettyCashID, string strDealerCode) {
            // Like ShiftPettyCashList, with a ShiftPettyCashID inserted between ShiftID and
            // strDealerCode. Swapping the two ints would compile but send each value under the
            // other's element.
            object[] results = this.Invoke("ShiftPettyCashListForShiftPettyCashID", new object[] {
                        ShiftID,
                        ShiftPettyCashID,
                        strDealerCode});
            // Returns the DataSet from the first element of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashListForShiftPettyCashIDAsync(int ShiftID, int ShiftPettyCashID, string strDealerCode) {
            // Forwards with a null userState.
            this.ShiftPettyCashListForShiftPettyCashIDAsync(ShiftID, ShiftPettyCashID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashListForShiftPettyCashIDAsync(int ShiftID, int ShiftPettyCashID, string strDealerCode, object userState) {
            // Creates the delegate for this operation the first time it is called asynchronously.
            if ((this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted == null)) {
                this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashListForShiftPettyCashIDOperationCompleted);
            }
            // The array order must match the synchronous method: ShiftID, ShiftPettyCashID,
            // strDealerCode.
            this.InvokeAsync("ShiftPettyCashListForShiftPettyCashID", new object[] {
                        ShiftID,
                        ShiftPettyCashID,
                        strDealerCode}, this.ShiftPettyCashListForShiftPettyCashIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion route for ShiftPettyCashListForShiftPettyCashID requests.
        /// </summary>
        private void OnShiftPettyCashListForShiftPettyCashIDOperationCompleted(object arg) {
            // Skips work when no listener is attached.
            if ((this.ShiftPettyCashListForShiftPettyCashIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args expose the result of this operation to subscribers.
                this.ShiftPettyCashListForShiftPettyCashIDCompleted(this, new ShiftPettyCashListForShiftPettyCashIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShiftPettyCashSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends petty cash changes as a serialized DataSet, including its diffgram row states,
            // and receives a DataSet back.
            object[] results = this.Invoke("ShiftPettyCashSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is separate from dsChanges, so the caller decides how to merge
            // it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ShiftPettyCashSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes null as userState.
            this.ShiftPettyCashSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ShiftPettyCashSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the ShiftPettyCashSave delegate once and reuses it afterwards.
            if ((this.ShiftPettyCashSaveOperationCompleted == null)) {
                this.ShiftPettyCashSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShiftPettyCashSaveOperationCompleted);
            }
            // dsChanges is serialized when the request goes out; editing it before then changes
            // what is sent.
            this.InvokeAsync("ShiftPettyCashSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ShiftPettyCashSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ShiftPettyCashSaveCompleted when the save request ends.
        /// </summary>
        private void OnShiftPettyCashSaveOperationCompleted(object arg) {
            // The outcome of a save, including a failure, is dropped if no handler is attached.
            if ((this.ShiftPettyCashSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler reads success or failure from the typed args, not from an exception.
                this.ShiftPettyCashSaveCompleted(this, new ShiftPettyCashSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExpectedCommissionReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExpectedCommissionReport(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID) {
            // ChannelID, NetwrkID and ConnectionTypeID are short values (−32768 to 32767), so a
            // caller holding an int must cast, and out-of-range values would wrap or throw
            // depending on the checked context. The dealer code and dealerID are separate
            // arguments, each sent under its own element.
            object[] results = this.Invoke("ExpectedCommissionReport", new object[] {
                        FromDate,
                        ToDate,
                        ChannelID,
                        NetwrkID,
                        ConnectionTypeID,
                        strDealerCode,
                        dealerID,
                        EmployeeID});
            // The expected commission data is the first element of the SOAP reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExpectedCommissionReportAsync(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID) {
            // Forwards all eight report arguments with a null userState.
            this.ExpectedCommissionReportAsync(FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID, null);
        }
        
        /// <remarks/>
        public void ExpectedCommissionReportAsync(System.DateTime FromDate, System.DateTime ToDate, short ChannelID, short NetwrkID, short ConnectionTypeID, string strDealerCode, int dealerID, int EmployeeID, object userState) {
            // Creates the ExpectedCommissionReport delegate on first use.
            if ((this.ExpectedCommissionReportOperationCompleted == null)) {
                this.ExpectedCommissionReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExpectedCommissionReportOperationCompleted);
            }
            // The three short ids, the dealer code and the two ints keep the same positions as in
            // the synchronous method.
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
        
        /// <summary>
        /// Completion route for ExpectedCommissionReport requests.
        /// </summary>
        private void OnExpectedCommissionReportOperationCompleted(object arg) {
            // With no subscriber, the report is not delivered anywhere.
            if ((this.ExpectedCommissionReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw results and status into
                // ExpectedCommissionReportCompletedEventArgs.
                this.ExpectedCommissionReportCompleted(this, new ExpectedCommissionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementSearch(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode) {
            // Combines a statement reference string, a provider id and a date range; both dates
            // are always sent, and the dealer code goes last.
            object[] results = this.Invoke("CommissionStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        dtStatementStartDate,
                        dtStatementEndDate,
                        strDealerCode});
            // Returns the matching statements from the first element of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementSearchAsync(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode) {
            // Forwards to the full overload with a null userState.
            this.CommissionStatementSearchAsync(sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementSearchAsync(string sStatementRef, int iServiceProvider, System.DateTime dtStatementStartDate, System.DateTime dtStatementEndDate, string strDealerCode, object userState) {
            // Creates the CommissionStatementSearch delegate on the first async call.
            if ((this.CommissionStatementSearchOperationCompleted == null)) {
                this.CommissionStatementSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementSearchOperationCompleted);
            }
            // Keeps the argument order of the synchronous CommissionStatementSearch, with the
            // start date before the end date.
            this.InvokeAsync("CommissionStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        dtStatementStartDate,
                        dtStatementEndDate,
                        strDealerCode}, this.CommissionStatementSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CommissionStatementSearchCompleted when a search finishes.
        /// </summary>
        private void OnCommissionStatementSearchOperationCompleted(object arg) {
            // A finished search with no subscriber is dropped along with any error.
            if ((this.CommissionStatementSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The caller's userState comes back in the args, so overlapping searches can be
                // matched to their requests.
                this.CommissionStatementSearchCompleted(this, new CommissionStatementSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionRecentStatementSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionRecentStatementSearch(string sStatementRef, int iServiceProvider, int RecentStatement, string strDealerCode) {
            // RecentStatement is an int sent in place of the date range used by
            // CommissionStatementSearch; the other arguments keep the same positions as in that
            // method.
            object[] results = this.Invoke("CommissionRecentStatementSearch", new object[] {
                        sStatementRef,
                        iServiceProvider,
                        RecentStatement,
                        strDealerCode});
            // The result is the first element of the reply, cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionRecentStatementSearchAsync(string sStatementRef, int iServiceProvider, int RecentStatement, string strDealerCode) {
            // Forwards with a null userState to the overload that takes one, so completion is
            // handled the same way as for the other async operations.
            this.CommissionRecentStatementSearchAsync(sStatementRef, iServiceProvider, RecentStatement, strDealerCode, null);
        }
    }
}
