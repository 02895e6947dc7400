/*
 * Client-side SOAP proxy calls for reconciliation searches, dispute searches, sale-order
 * invoicing, invoice printing, payments and saving, and distribution invoicing. Most operations
 * here come as a set: a blocking method that calls Invoke and casts the first result, two async
 * overloads, and a private completion handler. Each async path creates one SendOrPostCallback on
 * first use, keeps it in a member of the partial class, and passes it to InvokeAsync. When the
 * call finishes, the handler repackages the InvokeCompletedEventArgs into an operation-specific
 * args object and raises the matching event. Failures reach blocking callers as exceptions, but
 * async callers see them only through the Error property of the event args.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System;
    using System.Data.OleDb;
    using System.Data.Sql;
    using System.Data.SqlClient;
    using System.Data.SqlTypes;
    using System.Xml;
    using Calritro.UtilityServices.EmailManagerNew;
    using Calritro.Reports;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Completion callback for an asynchronous QuickReverseCommissionStatement call. If no one
        /// has subscribed to QuickReverseCommissionStatementCompleted, the outcome is dropped
        /// without notice, and that includes any error.
        /// </summary>
        private void OnQuickReverseCommissionStatementOperationCompleted(object arg) {
            if ((this.QuickReverseCommissionStatementCompleted != null)) {
                // InvokeAsync passes its callback an InvokeCompletedEventArgs, so this cast
                // matches what arrives. Results, Error, Cancelled and UserState are copied
                // unchanged into the typed args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.QuickReverseCommissionStatementCompleted(this, new QuickReverseCommissionStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationSearch(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, string sStatementRef, string strDealerCode) {
            // Invoke blocks until the response is read and throws on a SOAP fault or transport
            // failure, so in those cases no DataSet is returned. The name string identifies this
            // proxy method so the right SOAP metadata is used.
            object[] results = this.Invoke("ReconciliationSearch", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        sSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        sFilter,
                        sStatementRef,
                        strDealerCode});
            // results[0] is the deserialized return element. This operation has no ref or out
            // parameters, so nothing else needs reading from the array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationSearchAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, string sStatementRef, string strDealerCode) {
            // Convenience overload that forwards a null userState. A caller that starts several
            // ReconciliationSearch calls this way cannot tell their completions apart in the
            // event.
            this.ReconciliationSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationSearchAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, string sStatementRef, string strDealerCode, object userState) {
            // The delegate is built on the first async call and then reused by every later
            // ReconciliationSearch call, instead of being allocated each time.
            if ((this.ReconciliationSearchOperationCompleted == null)) {
                this.ReconciliationSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationSearchOperationCompleted);
            }
            // Returns at once while the request runs in the background. Completion is posted
            // through the synchronization context captured at this call, so a handler subscribed
            // from a UI thread runs on that thread.
            this.InvokeAsync("ReconciliationSearch", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        sSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        sFilter,
                        sStatementRef,
                        strDealerCode}, this.ReconciliationSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Bridges the untyped callback to the ReconciliationSearchCompleted event. Subscribers get
        /// the raw Results array together with Error, Cancelled and the userState they passed in.
        /// </summary>
        private void OnReconciliationSearchOperationCompleted(object arg) {
            if ((this.ReconciliationSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReconciliationSearchCompleted(this, new ReconciliationSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationDisputesSearch(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode) {
            // Unlike ReconciliationSearch, this call takes the network selection as an int rather
            // than a string and adds bResolved. Like bPrePay, bResolved goes on the wire as an
            // integer, not a boolean.
            object[] results = this.Invoke("ReconciliationDisputesSearch", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        strDealerCode});
            // The single return element is cast to DataSet; no output parameters follow it in
            // results.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode) {
            // Forwards with a null userState, so completions of overlapping dispute searches look
            // the same to subscribers.
            this.ReconciliationDisputesSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode, object userState) {
            if ((this.ReconciliationDisputesSearchOperationCompleted == null)) {
                this.ReconciliationDisputesSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationDisputesSearchOperationCompleted);
            }
            // The ten values must stay in the declared parameter order. The wrapped literal
            // binding serializes them by position into child elements of the request, so
            // reordering them here would put values under the wrong element names.
            this.InvokeAsync("ReconciliationDisputesSearch", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        strDealerCode}, this.ReconciliationDisputesSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ReconciliationDisputesSearchCompleted only when a handler is attached; otherwise
        /// the returned DataSet and any Error are discarded.
        /// </summary>
        private void OnReconciliationDisputesSearchOperationCompleted(object arg) {
            if ((this.ReconciliationDisputesSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReconciliationDisputesSearchCompleted(this, new ReconciliationDisputesSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearchGeneral", RequestElementName="ReconciliationDisputesSearchGeneral", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ReconciliationDisputesSearchGeneralResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("ReconciliationDisputesSearchGeneralResult", DataType="base64Binary")]
        public byte[] ReconciliationDisputesSearchByteList(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode) {
            // On the wire, the attribute sends this call as a ReconciliationDisputesSearchGeneral
            // request and reads the ReconciliationDisputesSearchGeneralResult element. The string
            // passed to Invoke names this proxy method, not the wire element.
            object[] results = this.Invoke("ReconciliationDisputesSearchByteList", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        strDealerCode});
            // The result element is declared base64Binary, so the serializer decodes its text into
            // this array. No further decoding happens here; the caller gets the bytes as the
            // service produced them.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchByteListAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode) {
            // Null-userState form of the ten-argument byte-list search.
            this.ReconciliationDisputesSearchByteListAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchByteListAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, string strDealerCode, object userState) {
            // Lazily creates the shared callback for this operation. Without the null check, each
            // call would allocate a fresh delegate, but results would still be delivered.
            if ((this.ReconciliationDisputesSearchByteListOperationCompleted == null)) {
                this.ReconciliationDisputesSearchByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationDisputesSearchByteListOperationCompleted);
            }
            // Same ten-value, position-ordered argument list as the blocking call, so both paths
            // produce the same request.
            this.InvokeAsync("ReconciliationDisputesSearchByteList", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        strDealerCode}, this.ReconciliationDisputesSearchByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the completion into a ReconciliationDisputesSearchByteListCompleted event. Async
        /// callers learn of failures only through the Error value passed on here.
        /// </summary>
        private void OnReconciliationDisputesSearchByteListOperationCompleted(object arg) {
            if ((this.ReconciliationDisputesSearchByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReconciliationDisputesSearchByteListCompleted(this, new ReconciliationDisputesSearchByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearchByteList", RequestElementName="ReconciliationDisputesSearchByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="ReconciliationDisputesSearchByteListResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="ReconciliationDisputesSearchByteList1")]
        [return: System.Xml.Serialization.XmlElementAttribute("ReconciliationDisputesSearchByteListResult", DataType="base64Binary")]
        public byte[] ReconciliationDisputesSearchByteList(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, decimal dDisputeValueGreaterThan, decimal dDisputeValueLessThan, bool IsUnrecognisedOnly, string strDealerCode) {
            // This overload shares its C# name with the ten-argument version. The string passed to
            // Invoke matches the MessageName in the attribute, and that is how the proxy tells the
            // two apart. The extra dispute value bounds and IsUnrecognisedOnly flag sit between
            // sStatementRef and strDealerCode in the message.
            object[] results = this.Invoke("ReconciliationDisputesSearchByteList1", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        dDisputeValueGreaterThan,
                        dDisputeValueLessThan,
                        IsUnrecognisedOnly,
                        strDealerCode});
            // Returns the base64-decoded bytes from the ReconciliationDisputesSearchByteListResult
            // element.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchByteList1Async(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, decimal dDisputeValueGreaterThan, decimal dDisputeValueLessThan, bool IsUnrecognisedOnly, string strDealerCode) {
            // The async names carry the 1 suffix to match the MessageName, so they pair only with
            // the thirteen-argument search. The short form passes a null userState.
            this.ReconciliationDisputesSearchByteList1Async(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, dDisputeValueGreaterThan, dDisputeValueLessThan, IsUnrecognisedOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationDisputesSearchByteList1Async(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, int iSelectedNetworks, int bPrePay, int iReconciliationStatusID, int bResolved, string sFilter, string sStatementRef, decimal dDisputeValueGreaterThan, decimal dDisputeValueLessThan, bool IsUnrecognisedOnly, string strDealerCode, object userState) {
            if ((this.ReconciliationDisputesSearchByteList1OperationCompleted == null)) {
                this.ReconciliationDisputesSearchByteList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationDisputesSearchByteList1OperationCompleted);
            }
            // Uses the same message name as the blocking overload, so both paths reach the same
            // service operation. The thirteen values follow the declared parameter order.
            this.InvokeAsync("ReconciliationDisputesSearchByteList1", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        iSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        bResolved,
                        sFilter,
                        sStatementRef,
                        dDisputeValueGreaterThan,
                        dDisputeValueLessThan,
                        IsUnrecognisedOnly,
                        strDealerCode}, this.ReconciliationDisputesSearchByteList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ReconciliationDisputesSearchByteList1Completed with the raw results, error,
        /// cancellation flag and caller state.
        /// </summary>
        private void OnReconciliationDisputesSearchByteList1OperationCompleted(object arg) {
            if ((this.ReconciliationDisputesSearchByteList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReconciliationDisputesSearchByteList1Completed(this, new ReconciliationDisputesSearchByteList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MarkInvoiceCompletedSaleOrders", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MarkInvoiceCompletedSaleOrders(int SaleOrderID, string strDealerCode) {
            // Sends one sale order id and the dealer code, and returns whatever DataSet the
            // service sends back.
            object[] results = this.Invoke("MarkInvoiceCompletedSaleOrders", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // The return element is the only entry read. A blocking caller sees a failed
            // mark-as-invoiced request as an exception thrown by Invoke, not as a returned value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MarkInvoiceCompletedSaleOrdersAsync(int SaleOrderID, string strDealerCode) {
            // Delegates with a null userState.
            this.MarkInvoiceCompletedSaleOrdersAsync(SaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MarkInvoiceCompletedSaleOrdersAsync(int SaleOrderID, string strDealerCode, object userState) {
            if ((this.MarkInvoiceCompletedSaleOrdersOperationCompleted == null)) {
                this.MarkInvoiceCompletedSaleOrdersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMarkInvoiceCompletedSaleOrdersOperationCompleted);
            }
            // Starts the call without blocking. The SaleOrderID and strDealerCode order must match
            // the blocking version.
            this.InvokeAsync("MarkInvoiceCompletedSaleOrders", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.MarkInvoiceCompletedSaleOrdersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Skips raising MarkInvoiceCompletedSaleOrdersCompleted when nothing is subscribed, so an
        /// unobserved async failure leaves no trace.
        /// </summary>
        private void OnMarkInvoiceCompletedSaleOrdersOperationCompleted(object arg) {
            if ((this.MarkInvoiceCompletedSaleOrdersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.MarkInvoiceCompletedSaleOrdersCompleted(this, new MarkInvoiceCompletedSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePrinting", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoicePrinting(int iInvoiceID, string strDealerCode) {
            // Fetches a DataSet for one invoice id, scoped by the dealer code, from the
            // InvoicePrinting operation.
            object[] results = this.Invoke("InvoicePrinting", new object[] {
                        iInvoiceID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InvoicePrintingAsync(int iInvoiceID, string strDealerCode) {
            // Null-userState shortcut for InvoicePrintingAsync.
            this.InvoicePrintingAsync(iInvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoicePrintingAsync(int iInvoiceID, string strDealerCode, object userState) {
            if ((this.InvoicePrintingOperationCompleted == null)) {
                this.InvoicePrintingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoicePrintingOperationCompleted);
            }
            // The completion callback is shared across InvoicePrinting calls. Overlapping requests
            // are told apart only by the userState each caller supplies.
            this.InvokeAsync("InvoicePrinting", new object[] {
                        iInvoiceID,
                        strDealerCode}, this.InvoicePrintingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the finished InvoicePrinting call to InvoicePrintingCompleted subscribers.
        /// </summary>
        private void OnInvoicePrintingOperationCompleted(object arg) {
            if ((this.InvoicePrintingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoicePrintingCompleted(this, new InvoicePrintingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePayments", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoicePayments(int iInvoiceID, string strDealerCode) {
            // Same id-plus-dealer-code shape as InvoicePrinting, but this goes to the
            // InvoicePayments operation.
            object[] results = this.Invoke("InvoicePayments", new object[] {
                        iInvoiceID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InvoicePaymentsAsync(int iInvoiceID, string strDealerCode) {
            // Passes null as the user state.
            this.InvoicePaymentsAsync(iInvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoicePaymentsAsync(int iInvoiceID, string strDealerCode, object userState) {
            if ((this.InvoicePaymentsOperationCompleted == null)) {
                this.InvoicePaymentsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoicePaymentsOperationCompleted);
            }
            // Arguments go in declared order, with the invoice id first and then the dealer code.
            this.InvokeAsync("InvoicePayments", new object[] {
                        iInvoiceID,
                        strDealerCode}, this.InvoicePaymentsOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler and the ones below it raise events named with a CompletedEvent suffix, not
        /// just Completed.
        /// </summary>
        private void OnInvoicePaymentsOperationCompleted(object arg) {
            if ((this.InvoicePaymentsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call reads the event again. A handler removed between the
                // check and this line leads to no call rather than a null dereference.
                this.InvoicePaymentsCompletedEvent?.Invoke(this, new InvoicePaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoiceSave(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, string strDealerCode) {
            // The DataSet travels as XML. DataSet serialization writes a diffgram, which keeps
            // each row's state, so added, modified and deleted rows reach the service as such.
            object[] results = this.Invoke("InvoiceSave", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // Returns the DataSet from the response, separate from the dsChanges instance that was
            // sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InvoiceSaveAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, string strDealerCode) {
            // Null-userState form of InvoiceSaveAsync.
            this.InvoiceSaveAsync(dsChanges, SiteID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoiceSaveAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            if ((this.InvoiceSaveOperationCompleted == null)) {
                this.InvoiceSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceSaveOperationCompleted);
            }
            // The same dsChanges reference is serialized when the request is written in the
            // background. Changes made to it after this call returns may or may not be included.
            this.InvokeAsync("InvoiceSave", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.InvoiceSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the save outcome through InvoiceSaveCompletedEvent; a save that failed shows up
        /// only in the Error passed along here.
        /// </summary>
        private void OnInvoiceSaveOperationCompleted(object arg) {
            if ((this.InvoiceSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoiceSaveCompletedEvent?.Invoke(this, new InvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoiceSaveDataSet", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DistributionInvoiceSaveDataSet(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, ref string sMessage, bool bCheckProcessControl, string strDealerCode) {
            // sMessage is ref: its current value goes out as an input element, and the service's
            // value replaces it after the call. The two int arrays are serialized as repeated
            // elements, and the result element is base64 text decoded into bytes.
            object[] results = this.Invoke("DistributionInvoiceSaveDataSet", new object[] {
                        iDespatchIDs,
                        iAfterDespatchDespatchIDs,
                        iSiteID,
                        iEmployeeID,
                        iCurrencyID,
                        iWorkstationID,
                        sUserName,
                        bByDispatchDate,
                        sMessage,
                        bCheckProcessControl,
                        strDealerCode});
            // For proxy calls, the results array holds the return value first and then the ref and
            // out values in declared order. Here results[0] is the byte array and results[1] is
            // the new sMessage. If Invoke throws, this assignment never runs and the caller's
            // sMessage keeps its old value.
            sMessage = ((string)(results[1]));
            // The return value is cast only after sMessage has been copied back.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void DistributionInvoiceSaveDataSetAsync(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, string sMessage, bool bCheckProcessControl, string strDealerCode) {
            // The async overloads take sMessage by value, so any message the service returns is
            // never written back to the caller's variable.
            this.DistributionInvoiceSaveDataSetAsync(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, sMessage, bCheckProcessControl, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DistributionInvoiceSaveDataSetAsync(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, string sMessage, bool bCheckProcessControl, string strDealerCode, object userState) {
            if ((this.DistributionInvoiceSaveDataSetOperationCompleted == null)) {
                this.DistributionInvoiceSaveDataSetOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDistributionInvoiceSaveDataSetOperationCompleted);
            }
            // sMessage is sent in the same position as in the blocking call, keeping the
            // eleven-element request identical.
            this.InvokeAsync("DistributionInvoiceSaveDataSet", new object[] {
                        iDespatchIDs,
                        iAfterDespatchDespatchIDs,
                        iSiteID,
                        iEmployeeID,
                        iCurrencyID,
                        iWorkstationID,
                        sUserName,
                        bByDispatchDate,
                        sMessage,
                        bCheckProcessControl,
                        strDealerCode}, this.DistributionInvoiceSaveDataSetOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the finished distribution save, including its Results array, into
        /// DistributionInvoiceSaveDataSetCompletedEventArgs for subscribers.
        /// </summary>
        private void OnDistributionInvoiceSaveDataSetOperationCompleted(object arg) {
            if ((this.DistributionInvoiceSaveDataSetCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DistributionInvoiceSaveDataSetCompletedEvent?.Invoke(this, new DistributionInvoiceSaveDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoiceSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DistributionInvoiceSave(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, string strDealerCode) {
            // Takes the same despatch id arrays and context as DistributionInvoiceSaveDataSet, but
            // with no message or process-control flag, and returns only a boolean.
            object[] results = this.Invoke("DistributionInvoiceSave", new object[] {
                        iDespatchIDs,
                        iAfterDespatchDespatchIDs,
                        iSiteID,
                        iEmployeeID,
                        iCurrencyID,
                        iWorkstationID,
                        sUserName,
                        bByDispatchDate,
                        strDealerCode});
            // This is an unboxing cast, so results[0] must hold a boxed bool. A transport or SOAP
            // failure never gets here because Invoke has already thrown.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void DistributionInvoiceSaveAsync(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, string strDealerCode) {
            // Convenience overload with a null userState.
            this.DistributionInvoiceSaveAsync(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DistributionInvoiceSaveAsync(int[] iDespatchIDs, int[] iAfterDespatchDespatchIDs, int iSiteID, int iEmployeeID, int iCurrencyID, int iWorkstationID, string sUserName, bool bByDispatchDate, string strDealerCode, object userState) {
            if ((this.DistributionInvoiceSaveOperationCompleted == null)) {
                this.DistributionInvoiceSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDistributionInvoiceSaveOperationCompleted);
            }
            // Nine arguments in declared order, matching the blocking DistributionInvoiceSave.
            this.InvokeAsync("DistributionInvoiceSave", new object[] {
                        iDespatchIDs,
                        iAfterDespatchDespatchIDs,
                        iSiteID,
                        iEmployeeID,
                        iCurrencyID,
                        iWorkstationID,
                        sUserName,
                        bByDispatchDate,
                        strDealerCode}, this.DistributionInvoiceSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DistributionInvoiceSaveCompletedEvent when subscribed. The boolean outcome is
        /// still inside the raw Results at this point.
        /// </summary>
        private void OnDistributionInvoiceSaveOperationCompleted(object arg) {
            if ((this.DistributionInvoiceSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DistributionInvoiceSaveCompletedEvent?.Invoke(this, new DistributionInvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceSaveWithOutAllocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoiceSaveWithOutAllocation(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool bSettleFromOutstanding, int OriginalSaleOrderID, string strDealerCode) {
            // Like InvoiceSave, this sends a diffgram DataSet with site and employee ids. It adds
            // bSettleFromOutstanding and OriginalSaleOrderID, which sit between EmployeeID and
            // strDealerCode in the request.
            object[] results = this.Invoke("InvoiceSaveWithOutAllocation", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        bSettleFromOutstanding,
                        OriginalSaleOrderID,
                        strDealerCode});
            // Returns the response DataSet; no other values come back from this operation.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InvoiceSaveWithOutAllocationAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool bSettleFromOutstanding, int OriginalSaleOrderID, string strDealerCode) {
            // Forwards with null as the user state.
            this.InvoiceSaveWithOutAllocationAsync(dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoiceSaveWithOutAllocationAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool bSettleFromOutstanding, int OriginalSaleOrderID, string strDealerCode, object userState) {
            if ((this.InvoiceSaveWithOutAllocationOperationCompleted == null)) {
                this.InvoiceSaveWithOutAllocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceSaveWithOutAllocationOperationCompleted);
            }
            // Six values in the declared order; moving OriginalSaleOrderID would send it under a
            // different element name.
            this.InvokeAsync("InvoiceSaveWithOutAllocation", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        bSettleFromOutstanding,
                        OriginalSaleOrderID,
                        strDealerCode}, this.InvoiceSaveWithOutAllocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the save-without-allocation result to InvoiceSaveWithOutAllocationCompletedEvent
        /// subscribers.
        /// </summary>
        private void OnInvoiceSaveWithOutAllocationOperationCompleted(object arg) {
            if ((this.InvoiceSaveWithOutAllocationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoiceSaveWithOutAllocationCompletedEvent?.Invoke(this, new InvoiceSaveWithOutAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchPendingInvoice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchPendingInvoice(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, string strDealerCode) {
            // Sends the search filters (invoice reference, customer name, date range, channel,
            // status, logged-in employee and dealer code) and returns the matching rows as a
            // DataSet.
            object[] results = this.Invoke("SearchPendingInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        iInvoiceStatusID,
                        LogedInEmployeeID,
                        strDealerCode});
            // The DataSet comes straight from the response element; no filtering or paging happens
            // on this side.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchPendingInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, string strDealerCode) {
            // Null-userState form of the pending-invoice search.
            this.SearchPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchPendingInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, string strDealerCode, object userState) {
            if ((this.SearchPendingInvoiceOperationCompleted == null)) {
                this.SearchPendingInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchPendingInvoiceOperationCompleted);
            }
            // Eight values in declared order, passed with the shared completion callback and the
            // caller's userState.
            this.InvokeAsync("SearchPendingInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        iInvoiceStatusID,
                        LogedInEmployeeID,
                        strDealerCode}, this.SearchPendingInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Final handler in this set. It raises SearchPendingInvoiceCompletedEvent with the raw
        /// results, error, cancellation flag and userState from InvokeAsync.
        /// </summary>
        private void OnSearchPendingInvoiceOperationCompleted(object arg) {
            if ((this.SearchPendingInvoiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SearchPendingInvoiceCompletedEvent?.Invoke(this, new SearchPendingInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
