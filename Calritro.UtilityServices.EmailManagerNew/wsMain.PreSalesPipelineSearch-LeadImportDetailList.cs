/*
 * Client-side SOAP calls to the wsMain web service for pre-sales pipeline reports, an outbound
 * call list, and lead import field setup, configuration and data, all sent through the inherited
 * SoapHttpClientProtocol machinery. Every operation comes as a blocking method and two Async
 * overloads. The blocking method calls Invoke and casts the first reply element. The Async
 * overloads start the same request with InvokeAsync and return at once. On the Async path each
 * operation lazily builds one SendOrPostCallback, keeps it in a field and reuses it. When the
 * reply arrives, the matching private handler wraps the outcome in an event-args object and raises
 * that operation's completed event, so callers should subscribe before the reply can arrive.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreSalesPipelineSearch(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, string strDealerCode) {
            // Invoke looks up this method's SOAP attributes by the name string, so the string must
            // match the C# method name. The array must follow this method's parameter order,
            // because values are paired with parameters by position. With wrapped literal style
            // the values are written as child elements named after the parameters, so renaming a
            // parameter changes the request. The call blocks until the reply returns, and a SOAP
            // fault surfaces here as an exception.
            object[] results = this.Invoke("PreSalesPipelineSearch", new object[] {
                        intCampaignID,
                        intSearchMode,
                        dtmStartDate,
                        dtmEndDate,
                        strDealerCode});
            // The reply array holds the single return value, the DataSet read from the response
            // body; if that element is null the cast passes null straight to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreSalesPipelineSearchAsync(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, string strDealerCode) {
            // Forwards with a null userState, so completions of overlapping calls made through
            // this overload cannot be told apart by UserState in the event args.
            this.PreSalesPipelineSearchAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PreSalesPipelineSearchAsync(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, string strDealerCode, object userState) {
            // The callback is created only on the first asynchronous call and then cached. Every
            // later PreSalesPipelineSearchAsync call therefore reuses one delegate instance, which
            // always routes to OnPreSalesPipelineSearchOperationCompleted.
            if ((this.PreSalesPipelineSearchOperationCompleted == null)) {
                this.PreSalesPipelineSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreSalesPipelineSearchOperationCompleted);
            }
            // InvokeAsync returns immediately. The reply is delivered by posting the cached
            // callback through the synchronization context captured at this call, so a caller on a
            // UI thread receives the event on that thread. userState travels unchanged into the
            // completion args.
            this.InvokeAsync("PreSalesPipelineSearch", new object[] {
                        intCampaignID,
                        intSearchMode,
                        dtmStartDate,
                        dtmEndDate,
                        strDealerCode}, this.PreSalesPipelineSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the InvokeCompletedEventArgs built by the base class when the asynchronous call
        /// ends, whether it succeeded, failed or was cancelled, and turns it into the
        /// search-specific event args.
        /// </summary>
        private void OnPreSalesPipelineSearchOperationCompleted(object arg) {
            // Without a subscriber the outcome, including any Error, is dropped and nothing else
            // reports it.
            if ((this.PreSalesPipelineSearchCompleted != null)) {
                // The cast is required because the callback signature passes the args as object.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies Results, Error, Cancelled and UserState unchanged, so a failed call
                // reaches the subscriber as a non-null Error rather than as a thrown exception.
                this.PreSalesPipelineSearchCompleted(this, new PreSalesPipelineSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineHeader", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreSalesPipelineHeader(int intCampaignID, int intSearchMode, int LogedInEmployeeID, int NetworkID, string strDealerCode) {
            // Same blocking pattern as the search call, but the third and fourth positions carry
            // LogedInEmployeeID and NetworkID instead of a date range; those names go on the wire
            // exactly as spelled here.
            object[] results = this.Invoke("PreSalesPipelineHeader", new object[] {
                        intCampaignID,
                        intSearchMode,
                        LogedInEmployeeID,
                        NetworkID,
                        strDealerCode});
            // The first reply element is returned as a DataSet; a null element comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreSalesPipelineHeaderAsync(int intCampaignID, int intSearchMode, int LogedInEmployeeID, int NetworkID, string strDealerCode) {
            // Delegates to the userState overload with null, so UserState in the completion args
            // is always null for calls made this way.
            this.PreSalesPipelineHeaderAsync(intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PreSalesPipelineHeaderAsync(int intCampaignID, int intSearchMode, int LogedInEmployeeID, int NetworkID, string strDealerCode, object userState) {
            // Lazily creates and caches the header callback on the first Async call; later calls
            // find the field set and skip this.
            if ((this.PreSalesPipelineHeaderOperationCompleted == null)) {
                this.PreSalesPipelineHeaderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreSalesPipelineHeaderOperationCompleted);
            }
            // Starts the request without blocking; completion comes back through the cached
            // callback on the context captured here.
            this.InvokeAsync("PreSalesPipelineHeader", new object[] {
                        intCampaignID,
                        intSearchMode,
                        LogedInEmployeeID,
                        NetworkID,
                        strDealerCode}, this.PreSalesPipelineHeaderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for PreSalesPipelineHeaderAsync; it runs once per finished request,
        /// on the context that issued it.
        /// </summary>
        private void OnPreSalesPipelineHeaderOperationCompleted(object arg) {
            // The outcome of a call finished with no PreSalesPipelineHeaderCompleted subscriber is
            // lost.
            if ((this.PreSalesPipelineHeaderCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results in PreSalesPipelineHeaderCompletedEventArgs, keeping Error
                // and Cancelled so subscribers can check them before reading any result.
                this.PreSalesPipelineHeaderCompleted(this, new PreSalesPipelineHeaderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineBody", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreSalesPipelineBody(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, int LogedInEmployeeID, int NetworkID, string strDealerCode) {
            // Seven positional arguments combine the date range used by PreSalesPipelineSearch
            // with the employee and network IDs used by PreSalesPipelineHeader. The dates are
            // serialized as XML date-time values, and a parameter added or moved here must also be
            // moved in this array.
            object[] results = this.Invoke("PreSalesPipelineBody", new object[] {
                        intCampaignID,
                        intSearchMode,
                        dtmStartDate,
                        dtmEndDate,
                        LogedInEmployeeID,
                        NetworkID,
                        strDealerCode});
            // Returns the DataSet from the first reply element, or null if the reply element is
            // null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreSalesPipelineBodyAsync(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, int LogedInEmployeeID, int NetworkID, string strDealerCode) {
            // Null userState overload; it behaves identically apart from leaving UserState null in
            // the completion args.
            this.PreSalesPipelineBodyAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PreSalesPipelineBodyAsync(int intCampaignID, int intSearchMode, System.DateTime dtmStartDate, System.DateTime dtmEndDate, int LogedInEmployeeID, int NetworkID, string strDealerCode, object userState) {
            // One callback per operation kind: PreSalesPipelineBody has its own cached delegate,
            // separate from the search and header callbacks.
            if ((this.PreSalesPipelineBodyOperationCompleted == null)) {
                this.PreSalesPipelineBodyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreSalesPipelineBodyOperationCompleted);
            }
            // The argument order matches the blocking PreSalesPipelineBody call, so both paths
            // send the same request body.
            this.InvokeAsync("PreSalesPipelineBody", new object[] {
                        intCampaignID,
                        intSearchMode,
                        dtmStartDate,
                        dtmEndDate,
                        LogedInEmployeeID,
                        NetworkID,
                        strDealerCode}, this.PreSalesPipelineBodyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Bridges the base-class completion into PreSalesPipelineBodyCompleted for subscribers.
        /// </summary>
        private void OnPreSalesPipelineBodyOperationCompleted(object arg) {
            // No subscriber means the finished call, including any error, is ignored.
            if ((this.PreSalesPipelineBodyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState pass through unchanged into
                // PreSalesPipelineBodyCompletedEventArgs.
                this.PreSalesPipelineBodyCompleted(this, new PreSalesPipelineBodyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalePipelineDetailsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreSalePipelineDetailsList(int CampaingID, string DateFrom, string DateTo, int RowType, int OwnerID, string ProspectStatusID, string strDealerCode) {
            // DateFrom, DateTo and ProspectStatusID are strings and go out as text exactly as
            // given, so the caller decides their format. The parameter name CampaingID is also a
            // wire element name and must stay as spelled.
            object[] results = this.Invoke("PreSalePipelineDetailsList", new object[] {
                        CampaingID,
                        DateFrom,
                        DateTo,
                        RowType,
                        OwnerID,
                        ProspectStatusID,
                        strDealerCode});
            // The first reply element is cast to DataSet; a null element is returned as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreSalePipelineDetailsListAsync(int CampaingID, string DateFrom, string DateTo, int RowType, int OwnerID, string ProspectStatusID, string strDealerCode) {
            // Passes null as userState to the full Async overload below.
            this.PreSalePipelineDetailsListAsync(CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PreSalePipelineDetailsListAsync(int CampaingID, string DateFrom, string DateTo, int RowType, int OwnerID, string ProspectStatusID, string strDealerCode, object userState) {
            // Creates the details-list callback once and reuses it for all later
            // PreSalePipelineDetailsListAsync calls on this instance.
            if ((this.PreSalePipelineDetailsListOperationCompleted == null)) {
                this.PreSalePipelineDetailsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreSalePipelineDetailsListOperationCompleted);
            }
            // Sends the same seven values, in the same order, as the blocking
            // PreSalePipelineDetailsList, then returns without waiting for the reply.
            this.InvokeAsync("PreSalePipelineDetailsList", new object[] {
                        CampaingID,
                        DateFrom,
                        DateTo,
                        RowType,
                        OwnerID,
                        ProspectStatusID,
                        strDealerCode}, this.PreSalePipelineDetailsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a PreSalePipelineDetailsList request finishes and forwards its outcome to
        /// PreSalePipelineDetailsListCompleted.
        /// </summary>
        private void OnPreSalePipelineDetailsListOperationCompleted(object arg) {
            // Drops the outcome when nobody has subscribed.
            if ((this.PreSalePipelineDetailsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers must check Error and Cancelled themselves, since the failure is
                // carried in the args rather than thrown.
                this.PreSalePipelineDetailsListCompleted(this, new PreSalePipelineDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalePipelineSaleOrderDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreSalePipelineSaleOrderDetailList(int iCampaingID, string DateFrom, string DateTo, int iSaleOrderStatusID, int iSaleOrderTypeID, int iEmployeeID, int iGroupID, string strDealerCode) {
            // Eight positional values, with dates again sent as strings. Names such as iCampaingID
            // become the element names of the wrapped request, so they cannot be corrected here
            // without changing what is sent.
            object[] results = this.Invoke("PreSalePipelineSaleOrderDetailList", new object[] {
                        iCampaingID,
                        DateFrom,
                        DateTo,
                        iSaleOrderStatusID,
                        iSaleOrderTypeID,
                        iEmployeeID,
                        iGroupID,
                        strDealerCode});
            // Returns the first reply element as a DataSet, or null if that element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreSalePipelineSaleOrderDetailListAsync(int iCampaingID, string DateFrom, string DateTo, int iSaleOrderStatusID, int iSaleOrderTypeID, int iEmployeeID, int iGroupID, string strDealerCode) {
            // Null userState forwarding overload.
            this.PreSalePipelineSaleOrderDetailListAsync(iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PreSalePipelineSaleOrderDetailListAsync(int iCampaingID, string DateFrom, string DateTo, int iSaleOrderStatusID, int iSaleOrderTypeID, int iEmployeeID, int iGroupID, string strDealerCode, object userState) {
            // The sale-order callback is built on first use and then shared by every later call of
            // this operation.
            if ((this.PreSalePipelineSaleOrderDetailListOperationCompleted == null)) {
                this.PreSalePipelineSaleOrderDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreSalePipelineSaleOrderDetailListOperationCompleted);
            }
            // Non-blocking start; the reply is posted back through the cached callback to the
            // context current at this call.
            this.InvokeAsync("PreSalePipelineSaleOrderDetailList", new object[] {
                        iCampaingID,
                        DateFrom,
                        DateTo,
                        iSaleOrderStatusID,
                        iSaleOrderTypeID,
                        iEmployeeID,
                        iGroupID,
                        strDealerCode}, this.PreSalePipelineSaleOrderDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for PreSalePipelineSaleOrderDetailListAsync. It raises
        /// PreSalePipelineSaleOrderDetailListCompletedEvent rather than an event without the Event
        /// suffix.
        /// </summary>
        private void OnPreSalePipelineSaleOrderDetailListOperationCompleted(object arg) {
            // Skips all work, including building the args, when there is no subscriber.
            if ((this.PreSalePipelineSaleOrderDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The ?. operator reads the field again. If the last subscriber is removed between
                // the check and this line, nothing is raised instead of a NullReferenceException
                // being thrown.
                this.PreSalePipelineSaleOrderDetailListCompletedEvent?.Invoke(this, new PreSalePipelineSaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OutboundCallList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet OutboundCallList(System.DateTime dtCallStartDate, System.DateTime dtCallEndDate, string strDealerCode) {
            // Three values: a call start and end date as DateTime plus the dealer code. The array
            // order must match this method's parameters.
            object[] results = this.Invoke("OutboundCallList", new object[] {
                        dtCallStartDate,
                        dtCallEndDate,
                        strDealerCode});
            // The first reply element is cast to DataSet; null stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void OutboundCallListAsync(System.DateTime dtCallStartDate, System.DateTime dtCallEndDate, string strDealerCode) {
            // Forwards with null userState, so UserState cannot be used to match overlapping
            // outbound-call requests.
            this.OutboundCallListAsync(dtCallStartDate, dtCallEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void OutboundCallListAsync(System.DateTime dtCallStartDate, System.DateTime dtCallEndDate, string strDealerCode, object userState) {
            // Lazy one-time creation of the outbound-call callback; it is kept for the life of
            // this client instance.
            if ((this.OutboundCallListOperationCompleted == null)) {
                this.OutboundCallListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnOutboundCallListOperationCompleted);
            }
            // Returns at once; completion reaches OnOutboundCallListOperationCompleted through the
            // cached callback.
            this.InvokeAsync("OutboundCallList", new object[] {
                        dtCallStartDate,
                        dtCallEndDate,
                        strDealerCode}, this.OutboundCallListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the base-class completion into OutboundCallListCompletedEventArgs for subscribers
        /// of OutboundCallListCompletedEvent.
        /// </summary>
        private void OnOutboundCallListOperationCompleted(object arg) {
            // An unobserved completion is discarded, errors included.
            if ((this.OutboundCallListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call re-reads the event field, so an unsubscribe racing
                // with this handler yields no call rather than an exception.
                this.OutboundCallListCompletedEvent?.Invoke(this, new OutboundCallListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadImportFieldList(int intLeadImportFieldID, string strDealerCode) {
            // Only two values are sent: the field ID and the dealer code, in that order.
            object[] results = this.Invoke("LeadImportFieldList", new object[] {
                        intLeadImportFieldID,
                        strDealerCode});
            // Returns the first reply element as a DataSet; a null element gives a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportFieldListAsync(int intLeadImportFieldID, string strDealerCode) {
            // Null userState overload for LeadImportFieldListAsync.
            this.LeadImportFieldListAsync(intLeadImportFieldID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldListAsync(int intLeadImportFieldID, string strDealerCode, object userState) {
            // Cached callback for this operation, built only when the field is still null.
            if ((this.LeadImportFieldListOperationCompleted == null)) {
                this.LeadImportFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldListOperationCompleted);
            }
            // Starts the request and returns; the dealer code is sent as the second element, just
            // as in the blocking call.
            this.InvokeAsync("LeadImportFieldList", new object[] {
                        intLeadImportFieldID,
                        strDealerCode}, this.LeadImportFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after a LeadImportFieldList request ends and forwards its outcome to
        /// LeadImportFieldListCompletedEvent.
        /// </summary>
        private void OnLeadImportFieldListOperationCompleted(object arg) {
            // When there is no subscriber, no args are built and the reply is dropped.
            if ((this.LeadImportFieldListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are preserved so subscribers can tell a failed call from an
                // empty result.
                this.LeadImportFieldListCompletedEvent?.Invoke(this, new LeadImportFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldListLeadImport_DuplicateV" +
            "alidationRuleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadImportFieldListLeadImport_DuplicateValidationRuleList(int intLeadImportFieldID, int intDuplicateValidationRuleID, int intLeadImportDuplicateValidationRuleFieldID, string strDealerCode) {
            // The SOAP action in the attribute is split over two string literals, but it joins to
            // the namespace followed by this same operation name. Four values are sent: three
            // integer IDs and the dealer code.
            object[] results = this.Invoke("LeadImportFieldListLeadImport_DuplicateValidationRuleList", new object[] {
                        intLeadImportFieldID,
                        intDuplicateValidationRuleID,
                        intLeadImportDuplicateValidationRuleFieldID,
                        strDealerCode});
            // The single reply element is cast to DataSet; null is passed through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(int intLeadImportFieldID, int intDuplicateValidationRuleID, int intLeadImportDuplicateValidationRuleFieldID, string strDealerCode) {
            // Forwards all four arguments unchanged with a null userState.
            this.LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(int intLeadImportFieldID, int intDuplicateValidationRuleID, int intLeadImportDuplicateValidationRuleFieldID, string strDealerCode, object userState) {
            // The callback for this long-named operation is created once and reused, like every
            // other operation here.
            if ((this.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted == null)) {
                this.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted);
            }
            // Argument order is the same as in the blocking call; changing one without the other
            // would make the two paths send different requests.
            this.InvokeAsync("LeadImportFieldListLeadImport_DuplicateValidationRuleList", new object[] {
                        intLeadImportFieldID,
                        intDuplicateValidationRuleID,
                        intLeadImportDuplicateValidationRuleFieldID,
                        strDealerCode}, this.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge into
        /// LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent.
        /// </summary>
        private void OnLeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted(object arg) {
            // A finished call with no subscriber leaves no trace.
            if ((this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the matching completed-args type from the raw results, error,
                // cancellation flag and user state.
                this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent?.Invoke(this, new LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadImportFieldConfigurationList(int intLeadImportFieldConfigurationID, int intCustomerType, string strDealerCode) {
            // Sends the configuration ID, the customer type and the dealer code as three wrapped
            // elements.
            object[] results = this.Invoke("LeadImportFieldConfigurationList", new object[] {
                        intLeadImportFieldConfigurationID,
                        intCustomerType,
                        strDealerCode});
            // Returns the first reply element as a DataSet, or null when it is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationListAsync(int intLeadImportFieldConfigurationID, int intCustomerType, string strDealerCode) {
            // Null userState forwarding overload.
            this.LeadImportFieldConfigurationListAsync(intLeadImportFieldConfigurationID, intCustomerType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationListAsync(int intLeadImportFieldConfigurationID, int intCustomerType, string strDealerCode, object userState) {
            // Creates and caches the configuration-list callback on first use only.
            if ((this.LeadImportFieldConfigurationListOperationCompleted == null)) {
                this.LeadImportFieldConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldConfigurationListOperationCompleted);
            }
            // Non-blocking request; the result arrives later through
            // LeadImportFieldConfigurationListCompletedEvent.
            this.InvokeAsync("LeadImportFieldConfigurationList", new object[] {
                        intLeadImportFieldConfigurationID,
                        intCustomerType,
                        strDealerCode}, this.LeadImportFieldConfigurationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured by the Async call once the configuration-list request
        /// finishes.
        /// </summary>
        private void OnLeadImportFieldConfigurationListOperationCompleted(object arg) {
            // Nothing happens for a finished call when no one listens.
            if ((this.LeadImportFieldConfigurationListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results and Error through, so a subscriber reading a result should first
                // check that Error is null.
                this.LeadImportFieldConfigurationListCompletedEvent?.Invoke(this, new LeadImportFieldConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int LeadImportFieldConfigurationInsert(string Name, int CustomerType, string strDealerCode) {
            // Sends the name, the customer type and the dealer code, and expects one integer back.
            // The parameter names Name and CustomerType are the wire element names.
            object[] results = this.Invoke("LeadImportFieldConfigurationInsert", new object[] {
                        Name,
                        CustomerType,
                        strDealerCode});
            // Unboxes the first reply element. It must hold a boxed int: another type throws
            // InvalidCastException, and a null element throws NullReferenceException.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationInsertAsync(string Name, int CustomerType, string strDealerCode) {
            // Null userState overload for the insert.
            this.LeadImportFieldConfigurationInsertAsync(Name, CustomerType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationInsertAsync(string Name, int CustomerType, string strDealerCode, object userState) {
            // The insert callback is built on the first Async insert and reused afterwards.
            if ((this.LeadImportFieldConfigurationInsertOperationCompleted == null)) {
                this.LeadImportFieldConfigurationInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldConfigurationInsertOperationCompleted);
            }
            // Starts the insert without blocking. The integer reply reaches subscribers inside
            // LeadImportFieldConfigurationInsertCompletedEventArgs instead of being returned.
            this.InvokeAsync("LeadImportFieldConfigurationInsert", new object[] {
                        Name,
                        CustomerType,
                        strDealerCode}, this.LeadImportFieldConfigurationInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for the asynchronous insert.
        /// </summary>
        private void OnLeadImportFieldConfigurationInsertOperationCompleted(object arg) {
            // Without a subscriber, the integer reply and any error from the insert are dropped.
            if ((this.LeadImportFieldConfigurationInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results stays as the raw object array from the base class, so any conversion to
                // int happens inside the args type.
                this.LeadImportFieldConfigurationInsertCompletedEvent?.Invoke(this, new LeadImportFieldConfigurationInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationDetailInsert" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void LeadImportFieldConfigurationDetailInsert(System.Data.DataSet dsSource, string strDealerCode) {
            // This operation has no return value, so the array returned by Invoke is not kept. A
            // SOAP fault still surfaces as an exception. The DataSet is serialized into the
            // request body in its XML form.
            this.Invoke("LeadImportFieldConfigurationDetailInsert", new object[] {
                        dsSource,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationDetailInsertAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // Null userState overload; the DataSet reference is passed through as given.
            this.LeadImportFieldConfigurationDetailInsertAsync(dsSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationDetailInsertAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // One cached callback for the detail insert, created lazily here.
            if ((this.LeadImportFieldConfigurationDetailInsertOperationCompleted == null)) {
                this.LeadImportFieldConfigurationDetailInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldConfigurationDetailInsertOperationCompleted);
            }
            // The DataSet is serialized when the request is sent, not at this call.
            this.InvokeAsync("LeadImportFieldConfigurationDetailInsert", new object[] {
                        dsSource,
                        strDealerCode}, this.LeadImportFieldConfigurationDetailInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of the void detail insert.
        /// </summary>
        private void OnLeadImportFieldConfigurationDetailInsertOperationCompleted(object arg) {
            // When no one has subscribed, a failure of the insert goes unnoticed on this path.
            if ((this.LeadImportFieldConfigurationDetailInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses plain AsyncCompletedEventArgs because there is no result to carry;
                // subscribers see only Error, Cancelled and UserState.
                this.LeadImportFieldConfigurationDetailInsertCompletedEvent?.Invoke(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadImportFieldConfigurationDetailList(int intLeadImportFieldConfigurationID, string strDealerCode) {
            // Requests the detail rows of one configuration, sending its ID and the dealer code.
            object[] results = this.Invoke("LeadImportFieldConfigurationDetailList", new object[] {
                        intLeadImportFieldConfigurationID,
                        strDealerCode});
            // Returns the first reply element as a DataSet; a null element yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationDetailListAsync(int intLeadImportFieldConfigurationID, string strDealerCode) {
            // Forwards with null userState.
            this.LeadImportFieldConfigurationDetailListAsync(intLeadImportFieldConfigurationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportFieldConfigurationDetailListAsync(int intLeadImportFieldConfigurationID, string strDealerCode, object userState) {
            // Lazily creates the detail-list callback; it is shared by all later calls of this
            // operation.
            if ((this.LeadImportFieldConfigurationDetailListOperationCompleted == null)) {
                this.LeadImportFieldConfigurationDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportFieldConfigurationDetailListOperationCompleted);
            }
            // Starts the detail-list request and returns immediately.
            this.InvokeAsync("LeadImportFieldConfigurationDetailList", new object[] {
                        intLeadImportFieldConfigurationID,
                        strDealerCode}, this.LeadImportFieldConfigurationDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the finished detail-list call into
        /// LeadImportFieldConfigurationDetailListCompletedEventArgs.
        /// </summary>
        private void OnLeadImportFieldConfigurationDetailListOperationCompleted(object arg) {
            // The reply is discarded when LeadImportFieldConfigurationDetailListCompletedEvent has
            // no handlers.
            if ((this.LeadImportFieldConfigurationDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Keeps Error and Cancelled alongside the results, so failures reach the
                // subscriber in the args rather than as a thrown exception.
                this.LeadImportFieldConfigurationDetailListCompletedEvent?.Invoke(this, new LeadImportFieldConfigurationDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] LeadImportList(int LeadImportId, string strDealerCode) {
            // Sends the import ID and the dealer code. The return attribute above tells the
            // serializer that the reply element is base64 text.
            object[] results = this.Invoke("LeadImportList", new object[] {
                        LeadImportId,
                        strDealerCode});
            // The serializer has already decoded the base64 reply into raw bytes; they are
            // returned without any interpretation, and a null element gives null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportListAsync(int LeadImportId, string strDealerCode) {
            // Null userState overload for the byte-array request.
            this.LeadImportListAsync(LeadImportId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportListAsync(int LeadImportId, string strDealerCode, object userState) {
            // Cached callback for LeadImportList, created on the first Async call.
            if ((this.LeadImportListOperationCompleted == null)) {
                this.LeadImportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportListOperationCompleted);
            }
            // Non-blocking request; the decoded bytes arrive later in
            // LeadImportListCompletedEventArgs.
            this.InvokeAsync("LeadImportList", new object[] {
                        LeadImportId,
                        strDealerCode}, this.LeadImportListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for LeadImportListAsync.
        /// </summary>
        private void OnLeadImportListOperationCompleted(object arg) {
            // Drops the reply when there is no subscriber.
            if ((this.LeadImportListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the raw results array unchanged; reading the bytes out of it is left to
                // the args type.
                this.LeadImportListCompletedEvent?.Invoke(this, new LeadImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int LeadImportSave(System.Data.DataSet dsSource, string strDealerCode) {
            // Sends a whole DataSet plus the dealer code and expects an integer back. The DataSet
            // is written into the request body in its XML form.
            object[] results = this.Invoke("LeadImportSave", new object[] {
                        dsSource,
                        strDealerCode});
            // Unboxes the integer reply; a missing or non-int element makes this cast throw.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportSaveAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // Null userState overload for the save.
            this.LeadImportSaveAsync(dsSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportSaveAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // The save callback is built once per client instance and reused.
            if ((this.LeadImportSaveOperationCompleted == null)) {
                this.LeadImportSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportSaveOperationCompleted);
            }
            // Starts the save and returns before the service has stored anything; the outcome
            // comes only through LeadImportSaveCompletedEvent.
            this.InvokeAsync("LeadImportSave", new object[] {
                        dsSource,
                        strDealerCode}, this.LeadImportSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of an asynchronous save.
        /// </summary>
        private void OnLeadImportSaveOperationCompleted(object arg) {
            // If nobody subscribed, the returned integer and any save error are discarded.
            if ((this.LeadImportSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied unchanged into
                // LeadImportSaveCompletedEventArgs.
                this.LeadImportSaveCompletedEvent?.Invoke(this, new LeadImportSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] LeadImportDetailList(int LeadImportId, string strDealerCode) {
            // Same shape as LeadImportList: the import ID and dealer code go out, and the reply
            // element is declared as base64 binary.
            object[] results = this.Invoke("LeadImportDetailList", new object[] {
                        LeadImportId,
                        strDealerCode});
            // Returns the bytes decoded from the base64 reply as they are; a null element gives
            // null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportDetailListAsync(int LeadImportId, string strDealerCode) {
            // Null userState overload for the detail bytes request.
            this.LeadImportDetailListAsync(LeadImportId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportDetailListAsync(int LeadImportId, string strDealerCode, object userState) {
            // Lazily creates and caches the detail-list callback.
            if ((this.LeadImportDetailListOperationCompleted == null)) {
                this.LeadImportDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportDetailListOperationCompleted);
            }
            // Starts the request without blocking; the decoded bytes reach subscribers through
            // LeadImportDetailListCompletedEvent.
            this.InvokeAsync("LeadImportDetailList", new object[] {
                        LeadImportId,
                        strDealerCode}, this.LeadImportDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Last completion bridge; it follows the same pattern as every handler above.
        /// </summary>
        private void OnLeadImportDetailListOperationCompleted(object arg) {
            // With no subscriber the detail bytes are never delivered.
            if ((this.LeadImportDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results in LeadImportDetailListCompletedEventArgs, keeping the
                // error and cancellation state for the subscriber to check.
                this.LeadImportDetailListCompletedEvent?.Invoke(this, new LeadImportDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
