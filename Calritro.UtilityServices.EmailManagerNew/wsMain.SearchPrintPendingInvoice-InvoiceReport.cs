/*
 * Client-side SOAP proxy operations for searching invoices, listing pending invoices, printing and
 * completing credit notes, updating invoice status, creating invoices from sale orders and
 * fetching an invoice report, all sent through the inherited SoapHttpClientProtocol. Each
 * operation has the same three parts. A blocking method packs its arguments into an object array,
 * calls Invoke and casts the first result. A pair of Async overloads lazily creates a cached
 * SendOrPostCallback and calls InvokeAsync. A private handler wraps the framework's
 * InvokeCompletedEventArgs in the operation's own completed-event arguments and raises the
 * matching event. The cached callback field and the completed event of each operation are
 * per-instance state, shared by that operation's Async overloads and its handler.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;


    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchPrintPendingInvoice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchPrintPendingInvoice(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, bool bInvoiceAfterDespatch, bool bPrinted, string strDealerCode) {
            // Invoke sends the request synchronously and blocks until the response arrives. The
            // string must match the name of this method, because the framework uses it to find the
            // method's SoapDocumentMethod metadata and parameter list. The array elements are
            // matched to those parameters by position, so their order must stay identical to the
            // signature. Swapping FromDate and ToDate here would send each date under the other's
            // element name.
            object[] results = this.Invoke("SearchPrintPendingInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        iInvoiceStatusID,
                        LogedInEmployeeID,
                        bInvoiceAfterDespatch,
                        bPrinted,
                        strDealerCode});
            // Element zero of the result array holds the return value, deserialized from the
            // literal response as a DataSet. Further elements would carry out or ref parameters,
            // and this operation has none. A SOAP fault from the server surfaces as an exception
            // from Invoke, so this line runs only after a successful response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchPrintPendingInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, bool bInvoiceAfterDespatch, bool bPrinted, string strDealerCode) {
            // Forwards to the overload below with a null userState, so the completed event carries
            // no caller token that could tell one SearchPrintPendingInvoice call from another.
            this.SearchPrintPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchPrintPendingInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int iInvoiceStatusID, int LogedInEmployeeID, bool bInvoiceAfterDespatch, bool bPrinted, string strDealerCode, object userState) {
            // The callback delegate is built on the first asynchronous call on this proxy instance
            // and reused on every later call, so repeated calls do not allocate a new delegate.
            if ((this.SearchPrintPendingInvoiceOperationCompleted == null)) {
                // The delegate targets the private handler below. InvokeAsync runs it through the
                // synchronization context captured when the call starts, for example the UI thread
                // of a forms application, so the handler can touch controls directly.
                this.SearchPrintPendingInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchPrintPendingInvoiceOperationCompleted);
            }
            // InvokeAsync queues the request and returns at once. The same rule as the blocking
            // call applies: the operation name and the positional order of the ten values must
            // match the method signature. userState travels with the request unchanged so it can
            // come back in the completed event.
            this.InvokeAsync("SearchPrintPendingInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        iInvoiceStatusID,
                        LogedInEmployeeID,
                        bInvoiceAfterDespatch,
                        bPrinted,
                        strDealerCode}, this.SearchPrintPendingInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per asynchronous request, whether the request succeeded, failed or was
        /// cancelled.
        /// </summary>
        private void OnSearchPrintPendingInvoiceOperationCompleted(object arg) {
            // When no handler is subscribed, nothing is raised and the result of the call is
            // discarded.
            if ((this.SearchPrintPendingInvoiceCompletedEvent != null)) {
                // Callbacks registered through InvokeAsync always receive an
                // InvokeCompletedEventArgs, so this cast holds for every call that reaches here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged, so a
                // subscriber should inspect Error and Cancelled before using the returned DataSet.
                this.SearchPrintPendingInvoiceCompletedEvent?.Invoke(this, new SearchPrintPendingInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchInvoice(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, string strDealerCode) {
            // A narrower search than the print-pending one: no status, employee or printed
            // filters, just reference, name, date range, channel and dealer code, sent in this
            // exact order.
            object[] results = this.Invoke("SearchInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        strDealerCode});
            // The DataSet comes back from element zero of the results. If the service's response
            // carries no DataSet, the cast passes null through rather than throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, string strDealerCode) {
            // Same forwarding pattern as the other operations: userState is null, so completed
            // events raised by this call carry no caller token.
            this.SearchInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchInvoiceAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, string strDealerCode, object userState) {
            // Lazily creates this operation's own callback field. Each operation keeps a separate
            // field, so its completions are routed only to its own handler.
            if ((this.SearchInvoiceOperationCompleted == null)) {
                this.SearchInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchInvoiceOperationCompleted);
            }
            // The six values must keep the signature's order; the framework pairs them with
            // parameter names by position when it writes the wrapped request element.
            this.InvokeAsync("SearchInvoice", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        strDealerCode}, this.SearchInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the framework's completion arguments into SearchInvoiceCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnSearchInvoiceOperationCompleted(object arg) {
            if ((this.SearchInvoiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is non-null when the request threw, for example on a SOAP fault or a
                // network failure; in that case there is no usable DataSet in Results.
                this.SearchInvoiceCompletedEvent?.Invoke(this, new SearchInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoicewithSaleNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchInvoicewithSaleNote(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, string strDealerCode, string strSaleNote, int EmployeeID, string DespatchReference) {
            // Eleven values go out in signature order. Three of them are strings of the same type,
            // SOref, strDealerCode and strSaleNote, so reordering them would still compile while
            // silently sending each value under the wrong element name.
            object[] results = this.Invoke("SearchInvoicewithSaleNote", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        InvoiceStatusID,
                        SOref,
                        strDealerCode,
                        strSaleNote,
                        EmployeeID,
                        DespatchReference});
            // Returns the first result as a DataSet. The parameter list is what separates this
            // call from SearchInvoice: it adds a status, a sale order reference, a sale note, an
            // employee and a despatch reference.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchInvoicewithSaleNoteAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, string strDealerCode, string strSaleNote, int EmployeeID, string DespatchReference) {
            // Passes null for userState and otherwise hands every argument on unchanged.
            this.SearchInvoicewithSaleNoteAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference, null);
        }
        
        /// <remarks/>
        public void SearchInvoicewithSaleNoteAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, string strDealerCode, string strSaleNote, int EmployeeID, string DespatchReference, object userState) {
            // The callback is created only while the field is still null. After that, each
            // asynchronous SearchInvoicewithSaleNote call on this instance shares the same
            // delegate.
            if ((this.SearchInvoicewithSaleNoteOperationCompleted == null)) {
                this.SearchInvoicewithSaleNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchInvoicewithSaleNoteOperationCompleted);
            }
            // This array must mirror the blocking call's array above. If the signature changes,
            // both arrays and both Async overloads need the same edit.
            this.InvokeAsync("SearchInvoicewithSaleNote", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        InvoiceStatusID,
                        SOref,
                        strDealerCode,
                        strSaleNote,
                        EmployeeID,
                        DespatchReference}, this.SearchInvoicewithSaleNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for SearchInvoicewithSaleNote completions, run on the context captured by
        /// InvokeAsync.
        /// </summary>
        private void OnSearchInvoicewithSaleNoteOperationCompleted(object arg) {
            if ((this.SearchInvoicewithSaleNoteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState here is the object given to the longer Async overload, which lets a
                // subscriber match this completion to the call that started it.
                this.SearchInvoicewithSaleNoteCompletedEvent?.Invoke(this, new SearchInvoicewithSaleNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoiceWithOrderRef", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchInvoiceWithOrderRef(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, int EmployeeID, string DespatchReference, string strDealerCode) {
            // The parameters here sit in a different order from SearchInvoicewithSaleNote:
            // strDealerCode comes last. The array must follow this method's own signature, not the
            // neighbouring one's.
            object[] results = this.Invoke("SearchInvoiceWithOrderRef", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        InvoiceStatusID,
                        SOref,
                        EmployeeID,
                        DespatchReference,
                        strDealerCode});
            // Cast of element zero to DataSet. Any server-side error has already been raised by
            // Invoke before this point.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchInvoiceWithOrderRefAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, int EmployeeID, string DespatchReference, string strDealerCode) {
            // Null userState forwarded; the ten search arguments are passed through in signature
            // order.
            this.SearchInvoiceWithOrderRefAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchInvoiceWithOrderRefAsync(string InvoiceRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int ChannelID, int InvoiceStatusID, string SOref, int EmployeeID, string DespatchReference, string strDealerCode, object userState) {
            // One-time creation of the cached callback for SearchInvoiceWithOrderRef.
            if ((this.SearchInvoiceWithOrderRefOperationCompleted == null)) {
                this.SearchInvoiceWithOrderRefOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchInvoiceWithOrderRefOperationCompleted);
            }
            // Queues the request with the cached callback; the call returns before the service
            // responds.
            this.InvokeAsync("SearchInvoiceWithOrderRef", new object[] {
                        InvoiceRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        ChannelID,
                        InvoiceStatusID,
                        SOref,
                        EmployeeID,
                        DespatchReference,
                        strDealerCode}, this.SearchInvoiceWithOrderRefOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SearchInvoiceWithOrderRefCompletedEvent with the wrapped results, if anyone is
        /// subscribed.
        /// </summary>
        private void OnSearchInvoiceWithOrderRefOperationCompleted(object arg) {
            if ((this.SearchInvoiceWithOrderRefCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SearchInvoiceWithOrderRefCompletedEvent?.Invoke(this, new SearchInvoiceWithOrderRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingInvoiceCreditNotePrintForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingInvoiceCreditNotePrintForManager(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceTypeID, string strDealerCode) {
            // Print-style operation: the service returns the document itself rather than a
            // DataSet. The eight values go out in signature order, with SaleOrderRef second, ahead
            // of CustomerName.
            object[] results = this.Invoke("PendingInvoiceCreditNotePrintForManager", new object[] {
                        InvoiceRef,
                        SaleOrderRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        EmployeeID,
                        InvoiceTypeID,
                        strDealerCode});
            // The return element is declared as base64Binary by the attribute on the return value.
            // The XML text is decoded back into raw bytes before it lands in results[0], so the
            // caller receives the binary content directly.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingInvoiceCreditNotePrintForManagerAsync(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceTypeID, string strDealerCode) {
            // Forwards with null userState; the returned bytes reach the caller only through the
            // completed event's arguments.
            this.PendingInvoiceCreditNotePrintForManagerAsync(InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PendingInvoiceCreditNotePrintForManagerAsync(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceTypeID, string strDealerCode, object userState) {
            // Cached per instance, like every other operation's callback field in this proxy.
            if ((this.PendingInvoiceCreditNotePrintForManagerOperationCompleted == null)) {
                this.PendingInvoiceCreditNotePrintForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingInvoiceCreditNotePrintForManagerOperationCompleted);
            }
            // Same eight values in the same order as the blocking call. The decoded byte array
            // arrives later in the completed event, not as a return value here.
            this.InvokeAsync("PendingInvoiceCreditNotePrintForManager", new object[] {
                        InvoiceRef,
                        SaleOrderRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        EmployeeID,
                        InvoiceTypeID,
                        strDealerCode}, this.PendingInvoiceCreditNotePrintForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion of the credit-note print request for subscribers.
        /// </summary>
        private void OnPendingInvoiceCreditNotePrintForManagerOperationCompleted(object arg) {
            if ((this.PendingInvoiceCreditNotePrintForManagerCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // For this operation the Results array carries the decoded byte array in place of
                // a DataSet; the other completion fields are copied exactly as in the search
                // operations.
                this.PendingInvoiceCreditNotePrintForManagerCompletedEvent?.Invoke(this, new PendingInvoiceCreditNotePrintForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingInvoiceCreditNoteCompleteForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingInvoiceCreditNoteCompleteForManager(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceStatusID, string strDealerCode) {
            // Same shape as the print variant, but the seventh value is InvoiceStatusID where that
            // one takes InvoiceTypeID. Both are ints, so mixing them up would still compile.
            object[] results = this.Invoke("PendingInvoiceCreditNoteCompleteForManager", new object[] {
                        InvoiceRef,
                        SaleOrderRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        EmployeeID,
                        InvoiceStatusID,
                        strDealerCode});
            // The base64 response is decoded into a byte array and returned as is.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PendingInvoiceCreditNoteCompleteForManagerAsync(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceStatusID, string strDealerCode) {
            // Null userState; the arguments are otherwise forwarded unchanged.
            this.PendingInvoiceCreditNoteCompleteForManagerAsync(InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PendingInvoiceCreditNoteCompleteForManagerAsync(string InvoiceRef, string SaleOrderRef, string CustomerName, System.DateTime FromDate, System.DateTime ToDate, int EmployeeID, int InvoiceStatusID, string strDealerCode, object userState) {
            // Creates the callback once and stores it for later
            // PendingInvoiceCreditNoteCompleteForManager calls.
            if ((this.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted == null)) {
                this.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingInvoiceCreditNoteCompleteForManagerOperationCompleted);
            }
            // Eight values in signature order with the cached completion callback.
            this.InvokeAsync("PendingInvoiceCreditNoteCompleteForManager", new object[] {
                        InvoiceRef,
                        SaleOrderRef,
                        CustomerName,
                        FromDate,
                        ToDate,
                        EmployeeID,
                        InvoiceStatusID,
                        strDealerCode}, this.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous credit-note request completes, fails or is cancelled.
        /// </summary>
        private void OnPendingInvoiceCreditNoteCompleteForManagerOperationCompleted(object arg) {
            if ((this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent?.Invoke(this, new PendingInvoiceCreditNoteCompleteForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePendingListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InvoicePendingListByte(int LogedInEmployeeID, string strDealerCode) {
            // Only two values go out: the employee id first, then the dealer code.
            object[] results = this.Invoke("InvoicePendingListByte", new object[] {
                        LogedInEmployeeID,
                        strDealerCode});
            // The result is raw bytes decoded from base64, so the caller must know what format the
            // service put in them.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void InvoicePendingListByteAsync(int LogedInEmployeeID, string strDealerCode) {
            // Forwards with null userState.
            this.InvoicePendingListByteAsync(LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoicePendingListByteAsync(int LogedInEmployeeID, string strDealerCode, object userState) {
            // One-time initialization of the InvoicePendingListByte callback field.
            if ((this.InvoicePendingListByteOperationCompleted == null)) {
                this.InvoicePendingListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoicePendingListByteOperationCompleted);
            }
            // Two arguments, same order as the blocking call, plus the cached callback and the
            // caller's userState.
            this.InvokeAsync("InvoicePendingListByte", new object[] {
                        LogedInEmployeeID,
                        strDealerCode}, this.InvoicePendingListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for InvoicePendingListByte; it raises nothing if no subscriber is attached.
        /// </summary>
        private void OnInvoicePendingListByteOperationCompleted(object arg) {
            if ((this.InvoicePendingListByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoicePendingListByteCompletedEvent?.Invoke(this, new InvoicePendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePrintPendingListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InvoicePrintPendingListByte(int LogedInEmployeeID, string strDealerCode) {
            // Identical in shape to InvoicePendingListByte; only the operation name differs, and
            // that name selects which service method runs.
            object[] results = this.Invoke("InvoicePrintPendingListByte", new object[] {
                        LogedInEmployeeID,
                        strDealerCode});
            // Decoded byte array from element zero of the results.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void InvoicePrintPendingListByteAsync(int LogedInEmployeeID, string strDealerCode) {
            this.InvoicePrintPendingListByteAsync(LogedInEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InvoicePrintPendingListByteAsync(int LogedInEmployeeID, string strDealerCode, object userState) {
            // Lazily created callback, separate from the InvoicePendingListByte field even though
            // the two operations look alike.
            if ((this.InvoicePrintPendingListByteOperationCompleted == null)) {
                this.InvoicePrintPendingListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoicePrintPendingListByteOperationCompleted);
            }
            // Queues the request with the two values in signature order.
            this.InvokeAsync("InvoicePrintPendingListByte", new object[] {
                        LogedInEmployeeID,
                        strDealerCode}, this.InvoicePrintPendingListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the completion of InvoicePrintPendingListByte on to its subscribers.
        /// </summary>
        private void OnInvoicePrintPendingListByteOperationCompleted(object arg) {
            if ((this.InvoicePrintPendingListByteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoicePrintPendingListByteCompletedEvent?.Invoke(this, new InvoicePrintPendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoiceStatusID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdateInvoiceStatusID(System.Data.DataSet dsChanges, bool bPrinted, string strDealerCode) {
            // The DataSet parameter is written with its schema and a diffgram, which carries the
            // added, modified or deleted state of each row. The row states of dsChanges therefore
            // reach the service as they are at the moment of the call.
            object[] results = this.Invoke("UpdateInvoiceStatusID", new object[] {
                        dsChanges,
                        bPrinted,
                        strDealerCode});
            // Unboxes the first result as a bool. The value comes from the boolean element in the
            // response, so the cast depends on that element being present.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateInvoiceStatusIDAsync(System.Data.DataSet dsChanges, bool bPrinted, string strDealerCode) {
            // Forwards with null userState.
            this.UpdateInvoiceStatusIDAsync(dsChanges, bPrinted, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateInvoiceStatusIDAsync(System.Data.DataSet dsChanges, bool bPrinted, string strDealerCode, object userState) {
            // The callback is created once per instance and cached in
            // UpdateInvoiceStatusIDOperationCompleted.
            if ((this.UpdateInvoiceStatusIDOperationCompleted == null)) {
                this.UpdateInvoiceStatusIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateInvoiceStatusIDOperationCompleted);
            }
            // The DataSet is serialized when the request is sent. Changing it between this call
            // and completion can alter what is sent, depending on when the framework writes the
            // request.
            this.InvokeAsync("UpdateInvoiceStatusID", new object[] {
                        dsChanges,
                        bPrinted,
                        strDealerCode}, this.UpdateInvoiceStatusIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for UpdateInvoiceStatusID; the boolean result reaches subscribers inside
        /// Results.
        /// </summary>
        private void OnUpdateInvoiceStatusIDOperationCompleted(object arg) {
            if ((this.UpdateInvoiceStatusIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateInvoiceStatusIDCompletedEvent?.Invoke(this, new UpdateInvoiceStatusIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoicePrintedStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdateInvoicePrintedStatus(int[] iInvoiceIds, bool bPrinted, string strDealerCode) {
            // The int array is written as a repeated-element list inside the iInvoiceIds element,
            // one entry per id, in the array's order.
            object[] results = this.Invoke("UpdateInvoicePrintedStatus", new object[] {
                        iInvoiceIds,
                        bPrinted,
                        strDealerCode});
            // Unboxes element zero as the boolean result of the update.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateInvoicePrintedStatusAsync(int[] iInvoiceIds, bool bPrinted, string strDealerCode) {
            this.UpdateInvoicePrintedStatusAsync(iInvoiceIds, bPrinted, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateInvoicePrintedStatusAsync(int[] iInvoiceIds, bool bPrinted, string strDealerCode, object userState) {
            // First asynchronous call creates the delegate; later calls reuse it.
            if ((this.UpdateInvoicePrintedStatusOperationCompleted == null)) {
                this.UpdateInvoicePrintedStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateInvoicePrintedStatusOperationCompleted);
            }
            // Three values in signature order: ids, the printed flag and the dealer code.
            this.InvokeAsync("UpdateInvoicePrintedStatus", new object[] {
                        iInvoiceIds,
                        bPrinted,
                        strDealerCode}, this.UpdateInvoicePrintedStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises UpdateInvoicePrintedStatusCompletedEvent with the wrapped completion data.
        /// </summary>
        private void OnUpdateInvoicePrintedStatusOperationCompleted(object arg) {
            if ((this.UpdateInvoicePrintedStatusCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateInvoicePrintedStatusCompletedEvent?.Invoke(this, new UpdateInvoicePrintedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoiceStatusID_2", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdateInvoiceStatusID_2(int iInvoiceId, int iInvoiceStatusID, string strDealerCode) {
            // Single-invoice counterpart of the DataSet-based status update: one invoice id and
            // one status id, both ints, so their order in this array must match the signature
            // exactly.
            object[] results = this.Invoke("UpdateInvoiceStatusID_2", new object[] {
                        iInvoiceId,
                        iInvoiceStatusID,
                        strDealerCode});
            // Boolean result unboxed from element zero.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateInvoiceStatusID_2Async(int iInvoiceId, int iInvoiceStatusID, string strDealerCode) {
            this.UpdateInvoiceStatusID_2Async(iInvoiceId, iInvoiceStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateInvoiceStatusID_2Async(int iInvoiceId, int iInvoiceStatusID, string strDealerCode, object userState) {
            // Separate cached callback for the _2 operation; it shares nothing with
            // UpdateInvoiceStatusID.
            if ((this.UpdateInvoiceStatusID_2OperationCompleted == null)) {
                this.UpdateInvoiceStatusID_2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateInvoiceStatusID_2OperationCompleted);
            }
            // Request name includes the _2 suffix, which must match the SOAP action's method name
            // used by the attribute above.
            this.InvokeAsync("UpdateInvoiceStatusID_2", new object[] {
                        iInvoiceId,
                        iInvoiceStatusID,
                        strDealerCode}, this.UpdateInvoiceStatusID_2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for UpdateInvoiceStatusID_2.
        /// </summary>
        private void OnUpdateInvoiceStatusID_2OperationCompleted(object arg) {
            if ((this.UpdateInvoiceStatusID_2CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateInvoiceStatusID_2CompletedEvent?.Invoke(this, new UpdateInvoiceStatusID_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreateInvoicesForSaleOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CreateInvoicesForSaleOrder(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode) {
            // SiteID and WorkStationID go first, then the DataSet of sale order ids, then the
            // dealer code. The DataSet travels with its schema, as in UpdateInvoiceStatusID.
            object[] results = this.Invoke("CreateInvoicesForSaleOrder", new object[] {
                        SiteID,
                        WorkStationID,
                        dsSaleOrderIDs,
                        strDealerCode});
            // Returns only a success flag. CreateInvoicesAndPrintForSaleOrder below takes the same
            // arguments but returns a DataSet.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CreateInvoicesForSaleOrderAsync(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode) {
            this.CreateInvoicesForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CreateInvoicesForSaleOrderAsync(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode, object userState) {
            // Creates the CreateInvoicesForSaleOrder callback on first use.
            if ((this.CreateInvoicesForSaleOrderOperationCompleted == null)) {
                this.CreateInvoicesForSaleOrderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreateInvoicesForSaleOrderOperationCompleted);
            }
            // Queues the creation request; the bool result arrives later through the completed
            // event.
            this.InvokeAsync("CreateInvoicesForSaleOrder", new object[] {
                        SiteID,
                        WorkStationID,
                        dsSaleOrderIDs,
                        strDealerCode}, this.CreateInvoicesForSaleOrderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion of CreateInvoicesForSaleOrder for its subscribers.
        /// </summary>
        private void OnCreateInvoicesForSaleOrderOperationCompleted(object arg) {
            if ((this.CreateInvoicesForSaleOrderCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CreateInvoicesForSaleOrderCompletedEvent?.Invoke(this, new CreateInvoicesForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreateInvoicesAndPrintForSaleOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreateInvoicesAndPrintForSaleOrder(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode) {
            // Same four values and order as CreateInvoicesForSaleOrder; only the operation name
            // and the return type differ.
            object[] results = this.Invoke("CreateInvoicesAndPrintForSaleOrder", new object[] {
                        SiteID,
                        WorkStationID,
                        dsSaleOrderIDs,
                        strDealerCode});
            // The returned DataSet is deserialized from element zero of the results.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CreateInvoicesAndPrintForSaleOrderAsync(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode) {
            this.CreateInvoicesAndPrintForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CreateInvoicesAndPrintForSaleOrderAsync(int SiteID, int WorkStationID, System.Data.DataSet dsSaleOrderIDs, string strDealerCode, object userState) {
            // Lazily creates the callback for the create-and-print operation.
            if ((this.CreateInvoicesAndPrintForSaleOrderOperationCompleted == null)) {
                this.CreateInvoicesAndPrintForSaleOrderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreateInvoicesAndPrintForSaleOrderOperationCompleted);
            }
            // Queues the request; the DataSet reaches subscribers in the completed event's
            // Results.
            this.InvokeAsync("CreateInvoicesAndPrintForSaleOrder", new object[] {
                        SiteID,
                        WorkStationID,
                        dsSaleOrderIDs,
                        strDealerCode}, this.CreateInvoicesAndPrintForSaleOrderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CreateInvoicesAndPrintForSaleOrderCompletedEvent when at least one handler is
        /// subscribed.
        /// </summary>
        private void OnCreateInvoicesAndPrintForSaleOrderOperationCompleted(object arg) {
            if ((this.CreateInvoicesAndPrintForSaleOrderCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CreateInvoicesAndPrintForSaleOrderCompletedEvent?.Invoke(this, new CreateInvoicesAndPrintForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoiceReport(System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // The two dates are written as xsd:dateTime values. Their DateTime.Kind decides
            // whether a time-zone offset is included, which can shift the range the service sees.
            object[] results = this.Invoke("InvoiceReport", new object[] {
                        FromDate,
                        ToDate,
                        strDealerCode});
            // Report rows come back as a DataSet taken from element zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void InvoiceReportAsync(System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Forwards to the userState overload with null, as every short Async overload in this
            // proxy does.
            this.InvoiceReportAsync(FromDate, ToDate, strDealerCode, null);
        }
    }
}
