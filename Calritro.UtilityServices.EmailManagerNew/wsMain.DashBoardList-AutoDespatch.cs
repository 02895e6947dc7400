/*
 * Wraps a set of remote SOAP operations so callers can reach them as ordinary methods, each call
 * scoped by a dealer code. Every operation has the same shape. A blocking method packs its
 * arguments into an object array in the service's parameter order, hands it to the base class
 * Invoke and casts the first element of the reply. An Async pair starts the same call without
 * blocking, and a private handler turns the base class completion data into the operation's
 * Completed event. Each per-operation callback field is filled on the first async call and shared
 * by later calls on the same instance, so results, errors and cancellation reach async callers
 * only through events they subscribed to.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public void TargetSaveAsync(System.Data.DataSet dsCompanyTargets, System.Data.DataSet dsSiteTargets, System.Data.DataSet dsEmployeeTargets, System.Data.DataSet dsWorkingDays, int iYear, int iChannelID, string strDealerCode) {
            // Passing null as userState means a TargetSaveCompleted handler cannot tell this call
            // apart from other TargetSave calls still in flight. All seven arguments pass through
            // unchanged and in the same order.
            this.TargetSaveAsync(dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode, null);
        }
        /// <summary>
        /// Returns as soon as the request is queued and reports the outcome only through
        /// TargetSaveCompleted. A non-null userState comes back in the event args to identify the
        /// call. It must not be reused while another call with the same state is still pending on
        /// this instance, or the base class rejects the call.
        /// </summary>
        public void TargetSaveAsync(System.Data.DataSet dsCompanyTargets, System.Data.DataSet dsSiteTargets, System.Data.DataSet dsEmployeeTargets, System.Data.DataSet dsWorkingDays, int iYear, int iChannelID, string strDealerCode, object userState) {
            // The delegate is built on the first async call and then kept in the field, so every
            // later TargetSave call on this instance reuses it instead of allocating a new one.
            if ((this.TargetSaveOperationCompleted == null)) {
                this.TargetSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTargetSaveOperationCompleted);
            }
            // The base class maps array elements to request parts by position, so the order must
            // match the service signature: the four DataSets first, then iYear, iChannelID and
            // strDealerCode. Swapping two of the DataSets would still compile, yet each would be
            // sent under the other's element name.
            this.InvokeAsync("TargetSave", new object[] {
                        dsCompanyTargets,
                        dsSiteTargets,
                        dsEmployeeTargets,
                        dsWorkingDays,
                        iYear,
                        iChannelID,
                        strDealerCode}, this.TargetSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the base class finishes TargetSave, on the synchronization context captured
        /// when the call started, such as the UI thread of a forms application. If nobody has
        /// subscribed, the outcome is dropped, and that includes any Error.
        /// </summary>
        private void OnTargetSaveOperationCompleted(object arg) {
            if ((this.TargetSaveCompleted != null)) {
                // The cast holds because InvokeAsync hands its callback an
                // InvokeCompletedEventArgs. Results carries the raw reply array, and Error and
                // Cancelled carry any failure or cancellation.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The whole Results array is passed on, together with Error, Cancelled and the
                // caller's UserState. A handler should therefore check Error before it touches any
                // result.
                this.TargetSaveCompleted(this, new TargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DashBoardList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DashBoardList(System.DateTime Today, int iLogedInEmployeeID, string strDealerCode) {
            // Blocks the calling thread until the reply arrives. A SOAP fault from the service
            // surfaces here as an exception, not as a null DataSet. Today, iLogedInEmployeeID and
            // strDealerCode are sent in that order.
            object[] results = this.Invoke("DashBoardList", new object[] {
                        Today,
                        iLogedInEmployeeID,
                        strDealerCode});
            // Invoke puts the return value in slot 0, followed by any out parameters. This
            // operation has none, so the DataSet is cast straight out of slot 0, and a reply with
            // no DataSet yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DashBoardListAsync(System.DateTime Today, int iLogedInEmployeeID, string strDealerCode) {
            // Uses a null userState, so overlapping DashBoardList calls made through this overload
            // look the same in DashBoardListCompleted.
            this.DashBoardListAsync(Today, iLogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DashBoardListAsync(System.DateTime Today, int iLogedInEmployeeID, string strDealerCode, object userState) {
            // The callback field is filled lazily on the first async DashBoardList call and reused
            // afterwards.
            if ((this.DashBoardListOperationCompleted == null)) {
                this.DashBoardListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDashBoardListOperationCompleted);
            }
            // Sends the same three values in the same order as the blocking DashBoardList. The
            // difference is that the reply is delivered later through
            // OnDashBoardListOperationCompleted.
            this.InvokeAsync("DashBoardList", new object[] {
                        Today,
                        iLogedInEmployeeID,
                        strDealerCode}, this.DashBoardListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DashBoardListCompleted only when there is a subscriber. Without one, the returned
        /// DataSet or the error is lost.
        /// </summary>
        private void OnDashBoardListOperationCompleted(object arg) {
            if ((this.DashBoardListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw Results array. The caller's UserState is
                // forwarded unchanged, so a handler can match this reply to its request.
                this.DashBoardListCompleted(this, new DashBoardListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePerformance", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeePerformance(System.DateTime Today, int iLogedInEmployeeID, int iSiteID, string strDealerCode) {
            // Four parameters go out, with iSiteID between the employee id and the dealer code.
            // For example, EmployeePerformance(day, 7, 3, code) sends 7 as iLogedInEmployeeID and
            // 3 as iSiteID, in that order.
            object[] results = this.Invoke("EmployeePerformance", new object[] {
                        Today,
                        iLogedInEmployeeID,
                        iSiteID,
                        strDealerCode});
            // Slot 0 holds the only reply value, the DataSet. Faults are thrown by Invoke before
            // this cast is reached.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeePerformanceAsync(System.DateTime Today, int iLogedInEmployeeID, int iSiteID, string strDealerCode) {
            // Forwards to the five-argument overload with a null userState.
            this.EmployeePerformanceAsync(Today, iLogedInEmployeeID, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeePerformanceAsync(System.DateTime Today, int iLogedInEmployeeID, int iSiteID, string strDealerCode, object userState) {
            // The callback is created once per instance, on the first async EmployeePerformance
            // call.
            if ((this.EmployeePerformanceOperationCompleted == null)) {
                this.EmployeePerformanceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeePerformanceOperationCompleted);
            }
            // The argument order matches the blocking EmployeePerformance call, so both paths
            // produce the same request body.
            this.InvokeAsync("EmployeePerformance", new object[] {
                        Today,
                        iLogedInEmployeeID,
                        iSiteID,
                        strDealerCode}, this.EmployeePerformanceOperationCompleted, userState);
        }
        
        /// <summary>
        /// A missing subscriber means the completed reply is silently discarded.
        /// </summary>
        private void OnEmployeePerformanceOperationCompleted(object arg) {
            if ((this.EmployeePerformanceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState come straight from the base class args, and
                // Results is passed along unparsed.
                this.EmployeePerformanceCompleted(this, new EmployeePerformanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StageList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StageList(string strDealerCode) {
            // Takes only the dealer code, which is wrapped in a single-element array.
            object[] results = this.Invoke("StageList", new object[] {
                        strDealerCode});
            // The returned DataSet is cast from slot 0, and a reply without one gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StageListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.StageListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void StageListAsync(string strDealerCode, object userState) {
            // The callback field is filled lazily and shared by all async StageList calls on this
            // instance.
            if ((this.StageListOperationCompleted == null)) {
                this.StageListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStageListOperationCompleted);
            }
            // The request matches the blocking StageList call, but the thread is not held while it
            // runs.
            this.InvokeAsync("StageList", new object[] {
                        strDealerCode}, this.StageListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Events are raised only when StageListCompleted has a subscriber.
        /// </summary>
        private void OnStageListOperationCompleted(object arg) {
            if ((this.StageListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw reply array is passed into the typed args together with the error and
                // cancellation state.
                this.StageListCompleted(this, new StageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ChannelList(string strDealerCode) {
            // Sends only the dealer code, and a SOAP fault is thrown from Invoke.
            object[] results = this.Invoke("ChannelList", new object[] {
                        strDealerCode});
            // The DataSet sits in slot 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ChannelListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.ChannelListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ChannelListAsync(string strDealerCode, object userState) {
            // The delegate is built on the first async ChannelList call and reused afterwards.
            if ((this.ChannelListOperationCompleted == null)) {
                this.ChannelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChannelListOperationCompleted);
            }
            // Sends the same single argument as the blocking ChannelList.
            this.InvokeAsync("ChannelList", new object[] {
                        strDealerCode}, this.ChannelListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a ChannelListCompleted subscriber, the result and any error are dropped.
        /// </summary>
        private void OnChannelListOperationCompleted(object arg) {
            if ((this.ChannelListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply array for the typed args and keeps the caller's UserState.
                this.ChannelListCompleted(this, new ChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ChannelSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized as XML with its rows into the request, ahead of the dealer
            // code. The service replies with a DataSet of its own, not a flag.
            object[] results = this.Invoke("ChannelSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is a separate object built from the response XML. It comes from
            // slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ChannelSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.ChannelSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ChannelSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback field is filled lazily on the first async ChannelSave call.
            if ((this.ChannelSaveOperationCompleted == null)) {
                this.ChannelSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChannelSaveOperationCompleted);
            }
            // Sends the DataSet and the dealer code in the same order as the blocking ChannelSave.
            this.InvokeAsync("ChannelSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ChannelSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// A reply with no ChannelSaveCompleted subscriber is discarded.
        /// </summary>
        private void OnChannelSaveOperationCompleted(object arg) {
            if ((this.ChannelSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw reply array, the error, the cancellation flag and
                // the user state.
                this.ChannelSaveCompleted(this, new ChannelSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelTermsAndConditionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void ChannelTermsAndConditionSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The operation returns nothing, so the reply array is ignored. A fault still throws
            // from Invoke, which is the only way a failure shows up on this blocking path.
            this.Invoke("ChannelTermsAndConditionSave", new object[] {
                        dsChanges,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void ChannelTermsAndConditionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.ChannelTermsAndConditionSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ChannelTermsAndConditionSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback is created once and reused by all later async
            // ChannelTermsAndConditionSave calls.
            if ((this.ChannelTermsAndConditionSaveOperationCompleted == null)) {
                this.ChannelTermsAndConditionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChannelTermsAndConditionSaveOperationCompleted);
            }
            // The argument order is the same as the blocking call: the DataSet first, then the
            // dealer code.
            this.InvokeAsync("ChannelTermsAndConditionSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ChannelTermsAndConditionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber, a failed save is not reported anywhere.
        /// </summary>
        private void OnChannelTermsAndConditionSaveOperationCompleted(object arg) {
            if ((this.ChannelTermsAndConditionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses the plain AsyncCompletedEventArgs because the operation has no return
                // value, so Results is not passed on. Only Error, Cancelled and UserState reach
                // the handler.
                this.ChannelTermsAndConditionSaveCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DocumentPrintLoadData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DocumentPrintLoadData(int DespatchID, int SaleOrderID, int InvoiceID, string strDealerCode) {
            // Sends three integer ids and then the dealer code. Zero or negative ids are sent as
            // they are, because this method does no checking of its own.
            object[] results = this.Invoke("DocumentPrintLoadData", new object[] {
                        DespatchID,
                        SaleOrderID,
                        InvoiceID,
                        strDealerCode});
            // The DataSet is taken from slot 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DocumentPrintLoadDataAsync(int DespatchID, int SaleOrderID, int InvoiceID, string strDealerCode) {
            // Forwards with a null userState.
            this.DocumentPrintLoadDataAsync(DespatchID, SaleOrderID, InvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DocumentPrintLoadDataAsync(int DespatchID, int SaleOrderID, int InvoiceID, string strDealerCode, object userState) {
            // The callback field is filled on the first async DocumentPrintLoadData call.
            if ((this.DocumentPrintLoadDataOperationCompleted == null)) {
                this.DocumentPrintLoadDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDocumentPrintLoadDataOperationCompleted);
            }
            // The ids go out in the order DespatchID, SaleOrderID, InvoiceID, matching the
            // blocking call. For example, (5, 0, 0, code) sends 5, 0, 0 unchanged.
            this.InvokeAsync("DocumentPrintLoadData", new object[] {
                        DespatchID,
                        SaleOrderID,
                        InvoiceID,
                        strDealerCode}, this.DocumentPrintLoadDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// A missing DocumentPrintLoadDataCompleted subscriber means the loaded data is lost.
        /// </summary>
        private void OnDocumentPrintLoadDataOperationCompleted(object arg) {
            if ((this.DocumentPrintLoadDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw reply array into the typed args together with the error and
                // cancellation state.
                this.DocumentPrintLoadDataCompleted(this, new DocumentPrintLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDispatchesDocumentPrintingUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleDispatchesDocumentPrintingUpdate(int DespatchID, bool bPendingDocumentPrinting, double dWeight, string strDealerCode) {
            // Sends DespatchID, the pending-printing flag, dWeight as an XML double and the dealer
            // code. For example, a dWeight of 2.5 travels as 2.5 in the request.
            object[] results = this.Invoke("SaleDispatchesDocumentPrintingUpdate", new object[] {
                        DespatchID,
                        bPendingDocumentPrinting,
                        dWeight,
                        strDealerCode});
            // Unboxes slot 0 as a bool. If slot 0 held null, this cast would throw
            // NullReferenceException rather than return false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaleDispatchesDocumentPrintingUpdateAsync(int DespatchID, bool bPendingDocumentPrinting, double dWeight, string strDealerCode) {
            // Forwards with a null userState.
            this.SaleDispatchesDocumentPrintingUpdateAsync(DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleDispatchesDocumentPrintingUpdateAsync(int DespatchID, bool bPendingDocumentPrinting, double dWeight, string strDealerCode, object userState) {
            // The delegate is created on the first async call and reused afterwards.
            if ((this.SaleDispatchesDocumentPrintingUpdateOperationCompleted == null)) {
                this.SaleDispatchesDocumentPrintingUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDispatchesDocumentPrintingUpdateOperationCompleted);
            }
            // The four values go out in the same order as the blocking
            // SaleDispatchesDocumentPrintingUpdate.
            this.InvokeAsync("SaleDispatchesDocumentPrintingUpdate", new object[] {
                        DespatchID,
                        bPendingDocumentPrinting,
                        dWeight,
                        strDealerCode}, this.SaleDispatchesDocumentPrintingUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// The outcome is raised only when a subscriber exists.
        /// </summary>
        private void OnSaleDispatchesDocumentPrintingUpdateOperationCompleted(object arg) {
            if ((this.SaleDispatchesDocumentPrintingUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the reply array. The bool is not unboxed here.
                this.SaleDispatchesDocumentPrintingUpdateCompleted(this, new SaleDispatchesDocumentPrintingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailConfirmationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchDetailConfirmationList(string strDealerCode) {
            // Takes only the dealer code and blocks until the DataSet arrives.
            object[] results = this.Invoke("DespatchDetailConfirmationList", new object[] {
                        strDealerCode});
            // The DataSet is cast from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchDetailConfirmationListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.DespatchDetailConfirmationListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchDetailConfirmationListAsync(string strDealerCode, object userState) {
            // The callback is built once, on the first async DespatchDetailConfirmationList call.
            if ((this.DespatchDetailConfirmationListOperationCompleted == null)) {
                this.DespatchDetailConfirmationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchDetailConfirmationListOperationCompleted);
            }
            // Sends the same single argument as the blocking method.
            this.InvokeAsync("DespatchDetailConfirmationList", new object[] {
                        strDealerCode}, this.DespatchDetailConfirmationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber, the list and any error are discarded.
        /// </summary>
        private void OnDespatchDetailConfirmationListOperationCompleted(object arg) {
            if ((this.DespatchDetailConfirmationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply array and forwards the caller's UserState.
                this.DespatchDetailConfirmationListCompleted(this, new DespatchDetailConfirmationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OrderDespatchConfirmationUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool OrderDespatchConfirmationUpdate(System.Data.DataSet ds, int EmpId, string strDealerCode) {
            // Sends the DataSet, the employee id and the dealer code in that order, and blocks for
            // a bool reply.
            object[] results = this.Invoke("OrderDespatchConfirmationUpdate", new object[] {
                        ds,
                        EmpId,
                        strDealerCode});
            // Unboxes the bool in slot 0. This cast throws if the slot is null.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void OrderDespatchConfirmationUpdateAsync(System.Data.DataSet ds, int EmpId, string strDealerCode) {
            // Forwards with a null userState.
            this.OrderDespatchConfirmationUpdateAsync(ds, EmpId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void OrderDespatchConfirmationUpdateAsync(System.Data.DataSet ds, int EmpId, string strDealerCode, object userState) {
            // The callback field is filled lazily on the first async call.
            if ((this.OrderDespatchConfirmationUpdateOperationCompleted == null)) {
                this.OrderDespatchConfirmationUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnOrderDespatchConfirmationUpdateOperationCompleted);
            }
            // The argument order matches the blocking OrderDespatchConfirmationUpdate.
            this.InvokeAsync("OrderDespatchConfirmationUpdate", new object[] {
                        ds,
                        EmpId,
                        strDealerCode}, this.OrderDespatchConfirmationUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// The result is dropped when OrderDespatchConfirmationUpdateCompleted has no subscriber.
        /// </summary>
        private void OnOrderDespatchConfirmationUpdateOperationCompleted(object arg) {
            if ((this.OrderDespatchConfirmationUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState straight through.
                this.OrderDespatchConfirmationUpdateCompleted(this, new OrderDespatchConfirmationUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateDespatchTrakingNo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpdateDespatchTrakingNo(System.Data.DataSet ds, int EmpId, string strDealerCode) {
            // Takes the same three parameters as OrderDespatchConfirmationUpdate, but this update
            // replies with a DataSet instead of a bool.
            object[] results = this.Invoke("UpdateDespatchTrakingNo", new object[] {
                        ds,
                        EmpId,
                        strDealerCode});
            // The returned DataSet comes from slot 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateDespatchTrakingNoAsync(System.Data.DataSet ds, int EmpId, string strDealerCode) {
            // Forwards with a null userState.
            this.UpdateDespatchTrakingNoAsync(ds, EmpId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateDespatchTrakingNoAsync(System.Data.DataSet ds, int EmpId, string strDealerCode, object userState) {
            // The callback field is filled on the first async UpdateDespatchTrakingNo call.
            if ((this.UpdateDespatchTrakingNoOperationCompleted == null)) {
                this.UpdateDespatchTrakingNoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateDespatchTrakingNoOperationCompleted);
            }
            // Sends ds, EmpId and strDealerCode in the blocking call's order.
            this.InvokeAsync("UpdateDespatchTrakingNo", new object[] {
                        ds,
                        EmpId,
                        strDealerCode}, this.UpdateDespatchTrakingNoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber, the returned DataSet or the error is lost.
        /// </summary>
        private void OnUpdateDespatchTrakingNoOperationCompleted(object arg) {
            if ((this.UpdateDespatchTrakingNoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw reply array.
                this.UpdateDespatchTrakingNoCompleted(this, new UpdateDespatchTrakingNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchMethodList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchMethodList(int intDespatchMethodID, string strDealerCode) {
            // Sends the method id and then the dealer code. The id is passed as it is, including
            // zero.
            object[] results = this.Invoke("DespatchMethodList", new object[] {
                        intDespatchMethodID,
                        strDealerCode});
            // The DataSet is cast from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchMethodListAsync(int intDespatchMethodID, string strDealerCode) {
            // Forwards with a null userState.
            this.DespatchMethodListAsync(intDespatchMethodID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchMethodListAsync(int intDespatchMethodID, string strDealerCode, object userState) {
            // The delegate is built on the first async DespatchMethodList call.
            if ((this.DespatchMethodListOperationCompleted == null)) {
                this.DespatchMethodListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchMethodListOperationCompleted);
            }
            // The argument order matches the blocking DespatchMethodList.
            this.InvokeAsync("DespatchMethodList", new object[] {
                        intDespatchMethodID,
                        strDealerCode}, this.DespatchMethodListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The outcome is discarded when there is no subscriber.
        /// </summary>
        private void OnDespatchMethodListOperationCompleted(object arg) {
            if ((this.DespatchMethodListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply array, the error, the cancellation flag and the user state.
                this.DespatchMethodListCompleted(this, new DespatchMethodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchMethodSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchMethodSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed DataSet and the dealer code, and receives a DataSet back.
            object[] results = this.Invoke("DespatchMethodSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is read from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchMethodSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.DespatchMethodSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchMethodSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback is created once per instance.
            if ((this.DespatchMethodSaveOperationCompleted == null)) {
                this.DespatchMethodSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchMethodSaveOperationCompleted);
            }
            // Sends the same two values in the same order as the blocking call.
            this.InvokeAsync("DespatchMethodSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.DespatchMethodSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised only when DespatchMethodSaveCompleted has a subscriber.
        /// </summary>
        private void OnDespatchMethodSaveOperationCompleted(object arg) {
            if ((this.DespatchMethodSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw Results array on to the typed args.
                this.DespatchMethodSaveCompleted(this, new DespatchMethodSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchStatusUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void DespatchStatusUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // A void operation, so the reply is ignored and only a thrown fault signals failure.
            this.Invoke("DespatchStatusUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void DespatchStatusUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.DespatchStatusUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchStatusUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback field is filled lazily on the first async DespatchStatusUpdate call.
            if ((this.DespatchStatusUpdateOperationCompleted == null)) {
                this.DespatchStatusUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchStatusUpdateOperationCompleted);
            }
            // Uses the name DespatchStatusUpdate, which selects this two-argument overload, not
            // the three-argument one.
            this.InvokeAsync("DespatchStatusUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.DespatchStatusUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber, a failed update goes unreported.
        /// </summary>
        private void OnDespatchStatusUpdateOperationCompleted(object arg) {
            if ((this.DespatchStatusUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The operation has no return value, so plain AsyncCompletedEventArgs carries just
                // the error, cancellation and state.
                this.DespatchStatusUpdateCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchStatusUpdateCustomerReceived", RequestElementName="DespatchStatusUpdateCustomerReceived", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="DespatchStatusUpdateCustomerReceivedResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="DespatchStatusUpdate1")]
        public void DespatchStatusUpdate(System.Data.DataSet dsChanges, int iDespatchStatusID, string strDealerCode) {
            // Uses the message name DespatchStatusUpdate1 from the WebMethodAttribute, because
            // that is how the base class finds this overload's metadata. Passing
            // DespatchStatusUpdate would match the three arguments against the two-argument
            // overload's metadata. On the wire, the request element is
            // DespatchStatusUpdateCustomerReceived.
            this.Invoke("DespatchStatusUpdate1", new object[] {
                        dsChanges,
                        iDespatchStatusID,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void DespatchStatusUpdate1Async(System.Data.DataSet dsChanges, int iDespatchStatusID, string strDealerCode) {
            // Forwards with a null userState. The 1 in the name keeps this async pair apart from
            // the two-argument overload's pair.
            this.DespatchStatusUpdate1Async(dsChanges, iDespatchStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchStatusUpdate1Async(System.Data.DataSet dsChanges, int iDespatchStatusID, string strDealerCode, object userState) {
            // Has its own callback field, separate from the two-argument overload's, and it is
            // filled on first use.
            if ((this.DespatchStatusUpdate1OperationCompleted == null)) {
                this.DespatchStatusUpdate1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchStatusUpdate1OperationCompleted);
            }
            // Sends the DataSet, then iDespatchStatusID, then the dealer code, under the same
            // DespatchStatusUpdate1 message name as the blocking call.
            this.InvokeAsync("DespatchStatusUpdate1", new object[] {
                        dsChanges,
                        iDespatchStatusID,
                        strDealerCode}, this.DespatchStatusUpdate1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DespatchStatusUpdate1Completed, not DespatchStatusUpdateCompleted. Subscribers to
        /// the two-argument event never see these replies.
        /// </summary>
        private void OnDespatchStatusUpdate1OperationCompleted(object arg) {
            if ((this.DespatchStatusUpdate1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // No return value, so only Error, Cancelled and UserState are forwarded.
                this.DespatchStatusUpdate1Completed(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerDeliveryStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerDeliveryStatusList(int CustomerDeliveryStatusID, string strDealerCode) {
            // Sends the status id and then the dealer code, and blocks for the DataSet.
            object[] results = this.Invoke("CustomerDeliveryStatusList", new object[] {
                        CustomerDeliveryStatusID,
                        strDealerCode});
            // The DataSet is cast from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerDeliveryStatusListAsync(int CustomerDeliveryStatusID, string strDealerCode) {
            // Forwards with a null userState.
            this.CustomerDeliveryStatusListAsync(CustomerDeliveryStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerDeliveryStatusListAsync(int CustomerDeliveryStatusID, string strDealerCode, object userState) {
            // The callback is built on the first async CustomerDeliveryStatusList call.
            if ((this.CustomerDeliveryStatusListOperationCompleted == null)) {
                this.CustomerDeliveryStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerDeliveryStatusListOperationCompleted);
            }
            // The argument order matches the blocking call.
            this.InvokeAsync("CustomerDeliveryStatusList", new object[] {
                        CustomerDeliveryStatusID,
                        strDealerCode}, this.CustomerDeliveryStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The reply is dropped when there is no subscriber.
        /// </summary>
        private void OnCustomerDeliveryStatusListOperationCompleted(object arg) {
            if ((this.CustomerDeliveryStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply array together with the error, the cancellation flag and the
                // caller's UserState.
                this.CustomerDeliveryStatusListCompleted(this, new CustomerDeliveryStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoDespatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AutoDespatch(int SaleOrderID, string strDealerCode) {
            // Sends the sale order id and the dealer code, and blocks until the service answers
            // with a bool.
            object[] results = this.Invoke("AutoDespatch", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // Unboxes slot 0 as a bool. A null there would throw rather than read as false.
            return ((bool)(results[0]));
        }
    }
}
