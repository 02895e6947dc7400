/*
 * Client proxy methods for a SOAP web service that runs sale-order searches. Each public method
 * packs its filter arguments, in signature order, into an object array and passes it to the
 * SoapHttpClientProtocol base class. The base class serializes a document/literal wrapped request,
 * posts it, and deserializes the reply. Synchronous methods block and return the first slot of the
 * results array, either as a DataSet or as a byte array decoded from base64. Each asynchronous
 * pair funnels into the overload that takes userState, which lazily builds a SendOrPostCallback
 * held in a private field and starts InvokeAsync. Completion then goes through a private handler
 * that raises the matching public event, so handlers must be attached before the call finishes or
 * the outcome is dropped.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached completion callback for async SaleOrderSearchChannelByteWithNoteforAllType calls.
        /// It stays null until the first such call, and every later call reuses the same delegate,
        /// which points at OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchForChannelWithNoteAsync. It is created on
        /// first use and shared by all later calls of that operation on this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelWithNoteOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchForChannelWithNotesAsync. It is a separate
        /// field from the WithNote one, so each operation raises only its own event.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelWithNotesOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchForChannelWithNoteforAllTypesAsync, filled
        /// lazily by that method's userState overload.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchForChannelWithNoteforAllTypeAsync. It
        /// routes results to the DataSet-returning event, not to the byte-array event of the
        /// similarly named operation.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchForChannelReturnableOnlyAsync, created the
        /// first time that async method runs.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelReturnableOnlyOperationCompleted;
        
        /// <summary>
        /// Cached completion callback for SaleOrderSearchChannelByteAsync, created the first time
        /// that async method runs.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteOperationCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventHandler SaleOrderSearchChannelByteWithNoteforAllTypeCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelWithNoteCompletedEventHandler SaleOrderSearchForChannelWithNoteCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelWithNotesCompletedEventHandler SaleOrderSearchForChannelWithNotesCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventHandler SaleOrderSearchForChannelWithNoteforAllTypesCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventHandler SaleOrderSearchForChannelWithNoteforAllTypeCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelReturnableOnlyCompletedEventHandler SaleOrderSearchForChannelReturnableOnlyCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchChannelByteCompletedEventHandler SaleOrderSearchChannelByteCompleted;
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNoteforAllTy" +
            "pe", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteWithNoteforAllType(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode) {
            // Invoke uses the given name to find this method's SOAP attributes and parameter list.
            // The string must therefore equal the method name, and the array must follow the
            // signature order exactly, because values are matched by position and not by name. The
            // call blocks until the reply arrives. A SOAP fault or transport error surfaces as an
            // exception here rather than as a return value. DateTime values are written as
            // xsd:dateTime text, so their Kind decides whether a time-zone offset is sent.
            object[] results = this.Invoke("SaleOrderSearchChannelByteWithNoteforAllType", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bSaleSearchCall,
                        bShowAll,
                        SupplierResponseStatus,
                        SaleOrderType,
                        bStartWith,
                        sPORef,
                        strDealerCode});
            // The wrapped response carries one return value, so results[0] holds the bytes the
            // serializer already decoded from the base64 element. If that slot is null, the cast
            // yields null instead of throwing, so callers must handle a null array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteforAllTypeAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode) {
            // Convenience overload that forwards all twenty-five arguments unchanged and passes
            // null as userState. Completions started this way carry no token to tell concurrent
            // calls apart in the event handler.
            this.SaleOrderSearchChannelByteWithNoteforAllTypeAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteforAllTypeAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode, object userState) {
            // The callback delegate is built only on the first async call and then reused, so
            // repeated requests do not allocate a new delegate each time.
            if ((this.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted == null)) {
                // Binds the callback to the private completion handler below, which turns the base
                // class's raw outcome into the typed public event.
                this.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted);
            }
            // Uses the same operation name and positional array as the synchronous call, because
            // InvokeAsync reads the SOAP metadata from that method. The call returns at once, and
            // the cached callback runs later with the outcome. userState comes back unchanged as
            // the event's UserState and can be passed to CancelAsync to abort this particular
            // call.
            this.InvokeAsync("SaleOrderSearchChannelByteWithNoteforAllType", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bSaleSearchCall,
                        bShowAll,
                        SupplierResponseStatus,
                        SaleOrderType,
                        bStartWith,
                        sPORef,
                        strDealerCode}, this.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler reached through the cached callback. The base class posts it to the
        /// synchronization context captured when InvokeAsync started, so a call begun on a UI
        /// thread raises its event there.
        /// </summary>
        private void OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted(object arg) {
            // When nothing is subscribed, the results, any error and the cancelled flag are
            // discarded without notice.
            if ((this.SaleOrderSearchChannelByteWithNoteforAllTypeCompleted != null)) {
                // The argument carries the raw results array, the error, the cancelled flag and
                // the caller's userState from the finished request.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies all four values into the operation's typed event args, passing the raw
                // results array as is. Handlers should check Error and Cancelled before using any
                // result.
                this.SaleOrderSearchChannelByteWithNoteforAllTypeCompleted(this, new SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelWithNote(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode) {
            // Eighteen values: the sixteen criteria shared with the larger searches, ending at
            // LoginUser, then bStartWith and strDealerCode. Their order must match the signature,
            // because the serializer assigns them by position to request elements named after the
            // parameters.
            object[] results = this.Invoke("SaleOrderSearchForChannelWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bStartWith,
                        strDealerCode});
            // The DataSet is rebuilt from the response XML by its own serialization support. A
            // null slot passes through the cast as null, so callers should check before reading
            // tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode) {
            // Forwards the eighteen arguments with a null userState, so the completion event
            // cannot tell this call apart from other pending calls of the same operation.
            this.SaleOrderSearchForChannelWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode, object userState) {
            // Creates this operation's callback once per proxy instance and keeps it for later
            // calls.
            if ((this.SaleOrderSearchForChannelWithNoteOperationCompleted == null)) {
                // Points the callback at OnSaleOrderSearchForChannelWithNoteOperationCompleted, so
                // only SaleOrderSearchForChannelWithNoteCompleted fires for this operation.
                this.SaleOrderSearchForChannelWithNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelWithNoteOperationCompleted);
            }
            // Starts the request without blocking. The name and argument order match the
            // synchronous SaleOrderSearchForChannelWithNote, whose metadata the base class uses to
            // build the message.
            this.InvokeAsync("SaleOrderSearchForChannelWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bStartWith,
                        strDealerCode}, this.SaleOrderSearchForChannelWithNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the WithNote request finishes, successfully or not, on the context captured at
        /// InvokeAsync.
        /// </summary>
        private void OnSaleOrderSearchForChannelWithNoteOperationCompleted(object arg) {
            // Without subscribers the outcome, including any exception, is silently dropped.
            if ((this.SaleOrderSearchForChannelWithNoteCompleted != null)) {
                // Casts to the completion args type that the base class supplies for InvokeAsync
                // callbacks.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with this proxy as sender and the results, error, cancelled
                // flag and userState wrapped in the operation's own args type.
                this.SaleOrderSearchForChannelWithNoteCompleted(this, new SaleOrderSearchForChannelWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelWithNotes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            // Nineteen values, with bShowAll placed before bSaleSearchCall. That is the reverse of
            // their order in the two twenty-five-parameter searches. Because values are matched by
            // position, copying an argument list between these methods without reordering would
            // silently swap the two flags.
            object[] results = this.Invoke("SaleOrderSearchForChannelWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode});
            // Returns the DataSet deserialized from the reply, or null when the reply's return
            // slot is empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            // Forwards the nineteen arguments in the same order, bShowAll before bSaleSearchCall,
            // with a null userState.
            this.SaleOrderSearchForChannelWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode, object userState) {
            // Lazily creates the WithNotes callback so every async call of this operation shares
            // one delegate.
            if ((this.SaleOrderSearchForChannelWithNotesOperationCompleted == null)) {
                // Binds to OnSaleOrderSearchForChannelWithNotesOperationCompleted, which raises
                // SaleOrderSearchForChannelWithNotesCompleted.
                this.SaleOrderSearchForChannelWithNotesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelWithNotesOperationCompleted);
            }
            // The array must mirror the synchronous method's signature, including its
            // bShowAll-then-bSaleSearchCall order, because the SOAP message is built positionally
            // from it.
            this.InvokeAsync("SaleOrderSearchForChannelWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode}, this.SaleOrderSearchForChannelWithNotesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for WithNotes requests, run after the base class collects the
        /// response or the failure.
        /// </summary>
        private void OnSaleOrderSearchForChannelWithNotesOperationCompleted(object arg) {
            // Nothing is raised and the result is lost when no handler is attached.
            if ((this.SaleOrderSearchForChannelWithNotesCompleted != null)) {
                // Reads the raw outcome produced for the InvokeAsync call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results, error, cancelled flag and userState unchanged into the typed
                // args for subscribers.
                this.SaleOrderSearchForChannelWithNotesCompleted(this, new SaleOrderSearchForChannelWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNoteforAllTy" +
            "pes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelWithNoteforAllTypes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode) {
            // Twenty values: the sixteen shared criteria, then AllTypes, bWithInvoiceDetails,
            // bStartWith and strDealerCode. It lacks the bSaleSearchCall, bShowAll,
            // SupplierResponseStatus, SaleOrderType and sPORef values taken by the similarly named
            // singular operation.
            object[] results = this.Invoke("SaleOrderSearchForChannelWithNoteforAllTypes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bStartWith,
                        strDealerCode});
            // Yields the DataSet rebuilt from the response, or null if the service returned no
            // value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteforAllTypesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode) {
            // Passes the twenty arguments through with null userState.
            this.SaleOrderSearchForChannelWithNoteforAllTypesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteforAllTypesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode, object userState) {
            // Creates the callback for this plural-named operation, kept apart from the singular
            // one's field, on the first async call.
            if ((this.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted == null)) {
                // Binds to OnSaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted.
                this.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted);
            }
            // Starts the non-blocking request. The name and twenty positional values must match
            // the synchronous SaleOrderSearchForChannelWithNoteforAllTypes.
            this.InvokeAsync("SaleOrderSearchForChannelWithNoteforAllTypes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bStartWith,
                        strDealerCode}, this.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a SaleOrderSearchForChannelWithNoteforAllTypes request finishes.
        /// </summary>
        private void OnSaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted(object arg) {
            // Skips raising when no handler is subscribed, which discards the outcome.
            if ((this.SaleOrderSearchForChannelWithNoteforAllTypesCompleted != null)) {
                // Obtains the results array, error, cancelled flag and userState from the callback
                // argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps those values in the plural operation's args type and raises its event.
                this.SaleOrderSearchForChannelWithNoteforAllTypesCompleted(this, new SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNoteforAllTy" +
            "pe", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelWithNoteforAllType(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode) {
            // Twenty-five values in exactly the same order as
            // SaleOrderSearchChannelByteWithNoteforAllType, with sPORef between bStartWith and
            // strDealerCode. The two methods differ only in the SOAP operation they name and in
            // returning a DataSet instead of bytes.
            object[] results = this.Invoke("SaleOrderSearchForChannelWithNoteforAllType", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bSaleSearchCall,
                        bShowAll,
                        SupplierResponseStatus,
                        SaleOrderType,
                        bStartWith,
                        sPORef,
                        strDealerCode});
            // The reply's single return value, deserialized as a DataSet; it may be null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteforAllTypeAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode) {
            // Forwards all twenty-five arguments and a null userState to the full async overload.
            this.SaleOrderSearchForChannelWithNoteforAllTypeAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelWithNoteforAllTypeAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bSaleSearchCall, bool bShowAll, int SupplierResponseStatus, int SaleOrderType, bool bStartWith, string sPORef, string strDealerCode, object userState) {
            // Callback for the singular DataSet operation, created once and reused.
            if ((this.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted == null)) {
                // Binds to OnSaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted rather
                // than to the byte-array operation's handler.
                this.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted);
            }
            // Sends the same twenty-five positional values as the synchronous method. userState
            // returns in the completion event and identifies the call for CancelAsync.
            this.InvokeAsync("SaleOrderSearchForChannelWithNoteforAllType", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bSaleSearchCall,
                        bShowAll,
                        SupplierResponseStatus,
                        SaleOrderType,
                        bStartWith,
                        sPORef,
                        strDealerCode}, this.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a SaleOrderSearchForChannelWithNoteforAllType request finishes.
        /// </summary>
        private void OnSaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted(object arg) {
            // When no handler is attached, the outcome is discarded.
            if ((this.SaleOrderSearchForChannelWithNoteforAllTypeCompleted != null)) {
                // Reads the raw completion data passed through the callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the singular DataSet event with the raw results, error, cancelled flag
                // and userState.
                this.SaleOrderSearchForChannelWithNoteforAllTypeCompleted(this, new SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOnly", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelReturnableOnly(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, bool bWithDespatchIDsForReprint, bool bWithInvoiceIDsForReprint, string strDealerCode) {
            // Twenty values with no Note or LoginUser: the fourteen criteria up to
            // CustomerOrderReferenece, then five flags and strDealerCode. The all-types flag here
            // is named bAllTypes, not AllTypes. Request element names come from parameter names,
            // so renaming any parameter changes what the service receives.
            object[] results = this.Invoke("SaleOrderSearchForChannelReturnableOnly", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        bWithDespatchIDsForReprint,
                        bWithInvoiceIDsForReprint,
                        strDealerCode});
            // The DataSet from the reply, or null when the return slot is empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, bool bWithDespatchIDsForReprint, bool bWithInvoiceIDsForReprint, string strDealerCode) {
            // Forwards the twenty arguments in order with a null userState.
            this.SaleOrderSearchForChannelReturnableOnlyAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, bool bWithDespatchIDsForReprint, bool bWithInvoiceIDsForReprint, string strDealerCode, object userState) {
            // Lazily creates the ReturnableOnly callback shared by all its async calls.
            if ((this.SaleOrderSearchForChannelReturnableOnlyOperationCompleted == null)) {
                // Binds to OnSaleOrderSearchForChannelReturnableOnlyOperationCompleted.
                this.SaleOrderSearchForChannelReturnableOnlyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelReturnableOnlyOperationCompleted);
            }
            // Starts the request with the same positional values and operation name as the
            // synchronous SaleOrderSearchForChannelReturnableOnly.
            this.InvokeAsync("SaleOrderSearchForChannelReturnableOnly", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        bWithDespatchIDsForReprint,
                        bWithInvoiceIDsForReprint,
                        strDealerCode}, this.SaleOrderSearchForChannelReturnableOnlyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a ReturnableOnly request finishes.
        /// </summary>
        private void OnSaleOrderSearchForChannelReturnableOnlyOperationCompleted(object arg) {
            // Without a subscriber, results and errors are dropped.
            if ((this.SaleOrderSearchForChannelReturnableOnlyCompleted != null)) {
                // Takes the outcome that the base class collected for this call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderSearchForChannelReturnableOnlyCompleted with the copied results,
                // error, cancelled flag and userState.
                this.SaleOrderSearchForChannelReturnableOnlyCompleted(this, new SaleOrderSearchForChannelReturnableOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByte(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode) {
            // Fifteen values, the smallest argument list in this group: the fourteen criteria up
            // to CustomerOrderReferenece, then strDealerCode, with no flags at all.
            object[] results = this.Invoke("SaleOrderSearchChannelByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode});
            // The single return value, already decoded from base64 into bytes. A null slot yields
            // a null array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode) {
            // Forwards the fifteen arguments with a null userState.
            this.SaleOrderSearchChannelByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, object userState) {
            // Creates the callback on the first async call of this operation and keeps it for
            // later ones.
            if ((this.SaleOrderSearchChannelByteOperationCompleted == null)) {
                // Binds to OnSaleOrderSearchChannelByteOperationCompleted.
                this.SaleOrderSearchChannelByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteOperationCompleted);
            }
            // Starts the non-blocking request. The positional array must match
            // SaleOrderSearchChannelByte's fifteen parameters.
            this.InvokeAsync("SaleOrderSearchChannelByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode}, this.SaleOrderSearchChannelByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when a SaleOrderSearchChannelByte request finishes.
        /// </summary>
        private void OnSaleOrderSearchChannelByteOperationCompleted(object arg) {
            // No handler means the outcome is silently lost.
            if ((this.SaleOrderSearchChannelByteCompleted != null)) {
                // Reads the raw results, error, cancelled flag and userState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderSearchChannelByteCompleted with those values wrapped in its args
                // type.
                this.SaleOrderSearchChannelByteCompleted(this, new SaleOrderSearchChannelByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFulFil" +
            "lment", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteforSaleFulFillment(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment) {
            // Sixteen values: the same fifteen as SaleOrderSearchChannelByte, with
            // isSaleFulFillment appended last. Inserting it anywhere else would shift every later
            // value by position.
            object[] results = this.Invoke("SaleOrderSearchChannelByteforSaleFulFillment", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment});
            // Returns the bytes the serializer decoded from the base64 response element, or null
            // when the service sent no value.
            return ((byte[])(results[0]));
        }
    }
}
